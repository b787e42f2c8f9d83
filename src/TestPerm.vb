' Checks whether the calling code holds three rights together: read access to all local files,
' read access to two registry roots, and the right to call unmanaged code. It reports the outcome
' as a Boolean instead of letting the exception escape.
Imports System.Security
Imports System.Security.Permissions


Public Class TestPerm

    Public Sub New()
        'User should have file permissions, registry permissions, code permissions
    End Sub


    Public Function DoTestPerm() As Boolean
        Dim bAccept As Boolean

        '***************Request File Permissions************************
        Dim demandingFileIOPermission As New FileIOPermission(PermissionState.None)
        ' Only read access is demanded; write and append are not part of the check.
        demandingFileIOPermission.AllLocalFiles = FileIOPermissionAccess.Read
        Dim [set] As PermissionSet
        '*********************************************************************
        '***************Request Registry Permsissions ************************
        Dim demandingRegistryPermission As New RegistryPermission(PermissionState.None)
        ' The semicolon separates two paths, so read access to both roots is demanded.
        demandingRegistryPermission.AddPathList(RegistryPermissionAccess.Read, "HKEY_LOCAL_MACHINE;HKEY_CLASSES_ROOT")

        '***************Request Code Permissions************************
        Dim demandingCodePermission As New SecurityPermission(PermissionState.None)
        demandingCodePermission.Flags = SecurityPermissionFlag.UnmanagedCode

        [set] = New PermissionSet(PermissionState.None)

        [set].AddPermission(demandingFileIOPermission)
        [set].AddPermission(demandingRegistryPermission)
        [set].AddPermission(demandingCodePermission)

        bAccept = True
        Try
            ' Demand walks every caller on the stack against the whole set, so one missing
            ' permission fails it.
            [set].Demand()
        Catch fail As Exception
            ' Any exception, not only a security one, becomes False, so callers cannot tell a
            ' denial from another failure.
            bAccept = False
        End Try

        Return bAccept

    End Function

End Class
