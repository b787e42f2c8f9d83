' Stands in for the IWshRuntimeLibrary interop assembly of the Windows Script Host object model
' (COM, not to be had on Mono). Only what Snoop.GetStartup calls: IWshShell_Class,
' IWshShell_ClassClass.CreateShortcut and IWshShortcut_Class.TargetPath. A shortcut is read
' from its .lnk file in the Shell Link binary file format of Microsoft's published MS-SHLLINK
' specification.

Imports System.IO
Imports System.Text

Namespace IWshRuntimeLibrary

    Public Interface IWshShell_Class
        Function CreateShortcut(ByVal PathLink As String) As Object
    End Interface

    Public Class IWshShell_ClassClass
        Implements IWshShell_Class

        ''' <summary>
        ''' Loads the shortcut at PathLink when that file exists.
        ''' </summary>
        Public Function CreateShortcut(ByVal PathLink As String) As Object Implements IWshShell_Class.CreateShortcut
            Return New IWshShortcut_Class(PathLink)
        End Function
    End Class

    Public Class IWshShortcut_Class
        Private ReadOnly target As String = ""

        Friend Sub New(ByVal PathLink As String)
            If File.Exists(PathLink) Then target = ReadTarget(File.ReadAllBytes(PathLink), PathLink)
        End Sub

        ''' <summary>
        ''' The link's target: the LinkInfo local base path joined to its common path suffix,
        ''' else the stored relative path; empty when there is neither, or no file.
        ''' </summary>
        Public ReadOnly Property TargetPath() As String
            Get
                Return target
            End Get
        End Property

        Private Shared Function ReadTarget(ByVal b() As Byte, ByVal PathLink As String) As String
            ' ShellLinkHeader: HeaderSize 0x4C, LinkFlags at 0x14.
            If b.Length < &H4C OrElse BitConverter.ToInt32(b, 0) <> &H4C Then
                Throw New InvalidDataException(PathLink & " is not a shell link")
            End If
            Dim flags As Integer = BitConverter.ToInt32(b, &H14)
            Dim pos As Integer = &H4C
            ' HasLinkTargetIDList: a 16-bit IDListSize, then the IDList.
            If (flags And &H1) <> 0 Then pos = pos + 2 + BitConverter.ToUInt16(b, pos)
            ' HasLinkInfo
            If (flags And &H2) <> 0 Then
                Dim headerSize As Integer = BitConverter.ToInt32(b, pos + 4)
                ' VolumeIDAndLocalBasePath
                If (BitConverter.ToInt32(b, pos + 8) And &H1) <> 0 Then
                    If headerSize >= &H24 AndAlso BitConverter.ToInt32(b, pos + &H1C) <> 0 Then
                        Return ZString(b, pos + BitConverter.ToInt32(b, pos + &H1C), True) & ZString(b, pos + BitConverter.ToInt32(b, pos + &H20), True)
                    End If
                    Return ZString(b, pos + BitConverter.ToInt32(b, pos + &H10), False) & ZString(b, pos + BitConverter.ToInt32(b, pos + &H18), False)
                End If
                pos = pos + BitConverter.ToInt32(b, pos)
            End If
            ' HasRelativePath: StringData after NAME_STRING (HasName), each a 16-bit character
            ' count and the characters, UTF-16LE when IsUnicode, without a terminating null.
            If (flags And &H8) <> 0 Then
                Dim width As Integer = 1
                If (flags And &H80) <> 0 Then width = 2
                If (flags And &H4) <> 0 Then pos = pos + 2 + BitConverter.ToUInt16(b, pos) * width
                Dim count As Integer = BitConverter.ToUInt16(b, pos)
                If width = 2 Then Return Encoding.Unicode.GetString(b, pos + 2, count * 2)
                Return Encoding.Default.GetString(b, pos + 2, count)
            End If
            Return ""
        End Function

        ''' <summary>
        ''' A null-terminated string at pos: UTF-16LE, or in the system default code page.
        ''' </summary>
        Private Shared Function ZString(ByVal b() As Byte, ByVal pos As Integer, ByVal unicode As Boolean) As String
            Dim e As Integer = pos
            If unicode Then
                Do While BitConverter.ToUInt16(b, e) <> 0
                    e = e + 2
                Loop
                Return Encoding.Unicode.GetString(b, pos, e - pos)
            End If
            Do While b(e) <> 0
                e = e + 1
            Loop
            Return Encoding.Default.GetString(b, pos, e - pos)
        End Function
    End Class

End Namespace
