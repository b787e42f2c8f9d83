' Collects inventory details from local and remote Windows machines and wraps the Win32 security
' and registry calls that this collection needs. SID handling forms one chain: StringToSID turns
' text into a native SID (through the API, or built by hand when the OS major version is 4), the
' private SidToName resolves it with LookupAccountSid into domain\name, and FreeStringSid releases
' it using the same version test, so it matches how the SID was allocated. The GetQFE readers each
' walk a registry path and add rows to the QFE table of a SOSOSDataSet. All of them key rows by
' the ID of ds.SOS(0) and skip names that are already present. GetQFE_2k and GetQFE_9x keep Static
' depth and category state that persists across calls. SetPrivileges enables the process
' privileges that hive loading in MountHive and UnMountHive relies on, and ErrorLog records
' failures to a file named in the application settings.
Option Strict On : Option Explicit On

Imports System.Security.Principal
Imports System.Runtime.InteropServices

''' <summary>
''' Every member is Shared, so the Static locals inside the QFE walkers are one copy for all callers
''' and threads.
''' </summary>
Public Class Misc
    ''' <summary>
    ''' The order of these values is significant: ErrorLog writes an entry only when the configured
    ''' level's integer value is at least the entry's DetailLevel. None entries are therefore
    ''' written whenever a log file is set, and Full entries are written only at the Full setting.
    ''' </summary>
    Public Enum ErrLogLevel
        None = 0
        Errors = 1
        Full = 2
    End Enum

#Region "Token Privileges"
    ''' <summary>
    ''' Mirrors the native layout of a count followed by an inline array, unrolled into three fixed
    ''' entries because SetPrivileges enables exactly three privileges. Pack 4 places the first
    ''' entry at offset 4, directly after the count, instead of padding it to an 8-byte boundary for
    ''' the Long.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=4)> _
    Private Structure TOKEN_PRIVILEGES
        Public PrivilegeCount As Integer
        Public Privilege1 As LUID_AND_ATTRIBUTES
        Public Privilege2 As LUID_AND_ATTRIBUTES
        Public Privilege3 As LUID_AND_ATTRIBUTES
    End Structure

    <StructLayout(LayoutKind.Sequential, Pack:=4)> _
    Private Structure LUID_AND_ATTRIBUTES
        ''' <summary>
        ''' The locally unique identifier is held as one 64-bit value; LookupPrivilegeValue fills it
        ''' in and it is passed back unchanged.
        ''' </summary>
        Public Luid As Long
        Public Attributes As Integer
    End Structure
#End Region

#Region "Registry"
    ''' <summary>
    ''' The six identifier-authority bytes, in the order they appear inside a SID. The array must
    ''' hold exactly six elements before the structure is marshaled, which is why
    ''' ConvertStringSidToSidNT resizes it to indices 0 to 5.
    ''' </summary>
    Public Structure SID_IDENTIFIER_AUTHORITY
        <MarshalAs(UnmanagedType.ByValArray, sizeconst:=6)> _
        Public Value() As Byte
    End Structure
#End Region

#Region "AD"
    ''' <summary>
    ''' Access-mask bits. The composite FILE_ values are ORs of the single bits: FILE_GENERIC_READ
    ''' works out to &amp;H120089, FILE_GENERIC_WRITE to &amp;H120116, FILE_GENERIC_EXECUTE to
    ''' &amp;H1200A0 and FILE_ALL_ACCESS to &amp;H1F01FF, which are the values MaskToString compares
    ''' against.
    ''' </summary>
    Private Enum AccessType
        DELETE = &H10000
        READ_CONTROL = &H20000
        WRITE_DAC = &H40000
        WRITE_OWNER = &H80000
        SYNCHRONIZE = &H100000
        STANDARD_RIGHTS_REQUIRED = &HF0000
        STANDARD_RIGHTS_READ = READ_CONTROL
        STANDARD_RIGHTS_WRITE = READ_CONTROL
        STANDARD_RIGHTS_EXECUTE = READ_CONTROL
        STANDARD_RIGHTS_ALL = &H1F0000
        SPECIFIC_RIGHTS_ALL = &HFFFF
        ACCESS_SYSTEM_SECURITY = &H1000000
        MAXIMUM_ALLOWED = &H2000000
        ''' <summary>
        ''' These literals set the top bits of a 32-bit Integer, so some of them are stored as
        ''' negative numbers; the bit pattern is unchanged.
        ''' </summary>
        GENERIC_READ = &H80000000
        GENERIC_WRITE = &H40000000
        GENERIC_EXECUTE = &H20000000
        GENERIC_ALL = &H10000000
        FILE_LIST_DIRECTORY = &H1
        FILE_ADD_FILE = &H2
        FILE_ADD_SUBDIRECTORY = &H4
        FILE_READ_EA = &H8
        FILE_WRITE_EA = &H10
        FILE_TRAVERSE = &H20
        FILE_DELETE_CHILD = &H40
        FILE_READ_ATTRIBUTES = &H80
        FILE_WRITE_ATTRIBUTES = &H100
        FILE_ALL_ACCESS = STANDARD_RIGHTS_ALL Or &H1FF
        FILE_GENERIC_READ = STANDARD_RIGHTS_READ Or FILE_LIST_DIRECTORY Or FILE_READ_ATTRIBUTES Or FILE_READ_EA Or SYNCHRONIZE
        FILE_GENERIC_WRITE = STANDARD_RIGHTS_WRITE Or FILE_ADD_FILE Or FILE_WRITE_ATTRIBUTES Or FILE_WRITE_EA Or FILE_ADD_SUBDIRECTORY Or SYNCHRONIZE
        FILE_GENERIC_EXECUTE = STANDARD_RIGHTS_EXECUTE Or FILE_READ_ATTRIBUTES Or FILE_TRAVERSE Or SYNCHRONIZE
    End Enum

    ''' <summary>
    ''' Members after the first take consecutive values, so SE_FILE_OBJECT is 1 and
    ''' SE_REGISTRY_WOW64_32 is 12.
    ''' </summary>
    Private Enum SE_OBJECT_TYPE
        SE_UNKNOWN_OBJECT_TYPE = 0
        SE_FILE_OBJECT
        SE_SERVICE
        SE_PRINTER
        SE_REGISTRY_KEY
        SE_LMSHARE
        SE_KERNEL_OBJECT
        SE_WINDOW_OBJECT
        SE_DS_OBJECT
        SE_DS_OBJECT_ALL
        SE_PROVIDER_DEFINED_OBJECT
        SE_WMIGUID_OBJECT
        SE_REGISTRY_WOW64_32
    End Enum

    ''' <summary>
    ''' Flag bits that can be ORed together to select which parts of a security descriptor a call
    ''' reads or writes.
    ''' </summary>
    Private Enum SECURITY_INFORMATION
        OWNER_SECURITY_INFORMATION = &H1
        GROUP_SECURITY_INFORMATION = &H2
        DACL_SECURITY_INFORMATION = &H4
        SACL_SECURITY_INFORMATION = &H8
        PROTECTED_SACL_SECURITY_INFORMATION = &H10
        PROTECTED_DACL_SECURITY_INFORMATION = &H20
        UNPROTECTED_SACL_SECURITY_INFORMATION = &H40
        UNPROTECTED_DACL_SECURITY_INFORMATION = &H80
    End Enum

#End Region

#Region "API Declares"
    ''' <summary>
    ''' Auto lets the runtime pick the ANSI or Unicode entry point. The account-lookup calls take
    ''' pre-sized String buffers plus ByRef counts: the counts carry the buffer capacity in and
    ''' bring back the written length, or the required size when the buffers are too small.
    ''' </summary>
    Private Declare Auto Function LookupAccountName Lib "advapi32.dll" Alias "LookupAccountName" (ByVal lpSystemName As String, ByVal lpAccountName As String, ByVal Sid As IntPtr, ByRef cbSid As Integer, ByVal lpReferenceDomainName As String, ByRef cchReferencedDomainName As Integer, ByRef peUse As Integer) As Boolean
    Private Declare Auto Function LookupAccountSid Lib "advapi32.dll" Alias "LookupAccountSid" (ByVal lpSystemName As String, ByVal lpSid As IntPtr, ByVal lpName As String, ByRef cchName As Integer, ByVal lpReferenceDomainName As String, ByRef cchReferencedDomainName As Integer, ByRef peUse As Integer) As Boolean
    Private Declare Auto Function ConvertSidToStringSid Lib "advapi32.dll" Alias "ConvertSidToStringSid" (ByVal Sid As IntPtr, ByRef StringSid As IntPtr) As Boolean
    Private Declare Auto Function ConvertStringSidToSid Lib "advapi32.dll" Alias "ConvertStringSidToSid" (ByVal StringSid As String, ByRef Sid As IntPtr) As Boolean
    ''' <summary>
    ''' Declared without Auto because it takes and returns only integers.
    ''' </summary>
    Private Declare Function GetSystemMetrics Lib "User32" (ByVal nIndex As Integer) As Integer

    '=== reg api ===
    Private Declare Auto Function RegLoadKey Lib "advapi32.dll" Alias "RegLoadKey" (ByVal hKey As IntPtr, ByVal lpSubKey As String, ByVal lpFile As String) As Integer
    Private Declare Auto Function RegUnLoadKey Lib "advapi32.dll" Alias "RegUnLoadKey" (ByVal hKey As IntPtr, ByVal lpSubKey As String) As Integer
    ''' <summary>
    ''' The handle returned in phkResult is a new one that must be passed to RegCloseKey; MountHive
    ''' and UnMountHive close it right after their single load or unload call.
    ''' </summary>
    Private Declare Auto Function RegConnectRegistry Lib "advapi32.dll" Alias "RegConnectRegistry" (ByVal lpMachineName As String, ByVal hKey As IntPtr, ByRef phkResult As IntPtr) As Integer
    Private Declare Auto Function RegCloseKey Lib "advapi32.dll" Alias "RegCloseKey" (ByVal hKey As IntPtr) As Integer

    '=== Sid API's ===
    Private Declare Function OpenProcessToken Lib "advapi32.dll" Alias "OpenProcessToken" (ByVal ProcessHandle As IntPtr, ByVal DesiredAccess As Integer, ByRef TokenHandle As IntPtr) As Boolean
    Private Declare Auto Function LookupPrivilegeValue Lib "advapi32.dll" Alias "LookupPrivilegeValue" (<MarshalAs(UnmanagedType.LPTStr)> ByVal lpSystemName As String, ByVal lpName As String, ByRef lpLuid As Long) As Boolean
    ''' <summary>
    ''' NewState is passed ByRef, so the structure is marshaled as a pointer to its native layout.
    ''' The two trailing IntPtr arguments are passed as zero, so no previous state is returned.
    ''' </summary>
    Private Declare Function AdjustTokenPrivileges Lib "advapi32.dll" Alias "AdjustTokenPrivileges" (ByVal TokenHandle As IntPtr, ByVal DisableAllPrivileges As Boolean, ByRef NewState As TOKEN_PRIVILEGES, ByVal BufferLength As Integer, ByVal PreviousState As IntPtr, ByVal ReturnLength As IntPtr) As Boolean
    Private Declare Function IsValidSid Lib "advapi32.dll" Alias "IsValidSid" (ByVal pSid As IntPtr) As Boolean
    Private Declare Function GetSidIdentifierAuthority Lib "advapi32.dll" Alias "GetSidIdentifierAuthority" (ByVal pSid As IntPtr) As IntPtr
    ''' <summary>
    ''' Returns a pointer into the SID itself, so the pointer is only usable while the SID's memory
    ''' is.
    ''' </summary>
    Private Declare Function GetSidSubAuthorityCount Lib "advapi32.dll" Alias "GetSidSubAuthorityCount" (ByVal pSid As IntPtr) As IntPtr
    Private Declare Function GetSidSubAuthority Lib "advapi32.dll" Alias "GetSidSubAuthority" (ByVal pSid As IntPtr, ByVal nSubAuthority As Integer) As IntPtr
    ''' <summary>
    ''' Always takes eight sub-authority slots; nSubAuthorityCount decides how many of them are
    ''' used. A SID built here is released with FreeSid, which FreeStringSid calls on the version-4
    ''' path.
    ''' </summary>
    Private Declare Function AllocateAndInitializeSid Lib "advapi32.dll" Alias "AllocateAndInitializeSid" (ByRef pIdentifierAuthority As SID_IDENTIFIER_AUTHORITY, ByVal nSubAuthorityCount As Byte, ByVal dwSubAuthority0 As UInt32, ByVal dwSubAuthority1 As UInt32, ByVal dwSubAuthority2 As UInt32, ByVal dwSubAuthority3 As UInt32, ByVal dwSubAuthority4 As UInt32, ByVal dwSubAuthority5 As UInt32, ByVal dwSubAuthority6 As UInt32, ByVal dwSubAuthority7 As UInt32, ByRef pSid As IntPtr) As Boolean
    Private Declare Function FreeSid Lib "advapi32.dll" Alias "FreeSid" (ByVal pSid As IntPtr) As IntPtr
    Private Declare Function CloseHandle Lib "kernel32.dll" Alias "CloseHandle" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>
    ''' Token access rights requested together when SetPrivileges opens the process token.
    ''' </summary>
    Private Const TOKEN_QUERY As Integer = &H8
    Private Const TOKEN_ADJUST_PRIVILEGES As Integer = &H20
    ''' <summary>
    ''' Privilege names passed to LookupPrivilegeValue; SetPrivileges enables all three in one call.
    ''' </summary>
    Private Const SE_RESTORE_NAME As String = "SeRestorePrivilege"
    Private Const SE_BACKUP_NAME As String = "SeBackupPrivilege"
    Private Const SE_SECURITY_NAME As String = "SeSecurityPrivilege"
    Private Const SE_PRIVILEGE_ENABLED As Integer = &H2
    '=== reg API ===
    Private Const HKEY_USERS As Integer = &H80000003
    ''' <summary>
    ''' Capacity, in characters, given to the name and domain buffers for LookupAccountSid. The
    ''' counts returned by the call are used to trim the space padding off.
    ''' </summary>
    Private Const NAME_SIZE As Integer = 64

    Private Const SM_REMOTESESSION As Integer = &H1000

#End Region


    ''' <summary>
    ''' Turns a local drive path into an administrative-share UNC path on RemotePC by replacing the
    ''' drive colon with a dollar sign. For example, PC1 with C:\Windows gives \\PC1\C$\Windows. An
    ''' empty RemotePC, or one equal to the local machine name ignoring case, returns Path
    ''' unchanged. A path of two characters or fewer returns an empty string.
    ''' </summary>
    Public Shared Function ConvUNC(ByVal RemotePC As String, ByVal Path As String) As String
        If RemotePC = "" Or String.Compare(RemotePC, Environment.MachineName, True) = 0 Then Return Path
        Dim conv As String = ""
        If Path.Length > 2 Then conv = "\\" & RemotePC & "\" & Path.Substring(0, 1) & "$" & Path.Substring(2)
        Return conv
    End Function

    Public Shared Function GetRemoteUser(ByVal RemotePC As String, ByVal reg As Microsoft.Win32.RegistryKey) As String
        Dim SidName As String = ""
        Dim subkey_name As String = ""
        Try
            Dim found As Boolean = False
            ' found stays False until a Console match occurs, so each later candidate overwrites
            ' subkey_name.
            For Each key_name As String In reg.GetSubKeyNames
                Dim hvuser As Microsoft.Win32.RegistryKey = reg.OpenSubKey(key_name, False)
                If Not IsNothing(hvuser) Then
                    If Array.IndexOf(hvuser.GetSubKeyNames, "Volatile Environment") >= 0 Then
                        subkey_name = key_name
                        Dim env_reg As Microsoft.Win32.RegistryKey = hvuser.OpenSubKey("Volatile Environment")
                        If Not IsNothing(env_reg) Then
                            If env_reg.GetValue("CLIENTNAME", "").ToString = "Console" Then found = True
                            env_reg.Close()
                        End If
                    End If
                    ' Each opened subkey is closed before the loop can exit, whichever branch was
                    ' taken.
                    hvuser.Close()
                    If found Then Exit For
                End If
            Next

            ' No subkey had a Volatile Environment key, so there is no account to name.
            If subkey_name = "" Then Return ""

            ' Even when a matching key exists, having no explorer process running on RemotePC is
            ' treated as nobody logged on.
            If Process.GetProcessesByName("explorer", RemotePC).Length = 0 Then Return ""

            ' A subkey name that does not convert to a SID ends the lookup here with an empty
            ' result.
            Dim Sid As IntPtr = StringToSID(subkey_name)
            If Sid = IntPtr.Zero Then Return ""

            Dim cchName, cchDomainName, Peuse As Integer
            cchName = NAME_SIZE
            cchDomainName = NAME_SIZE
            Dim Name As String = Space(cchName)
            Dim Domain As String = Space(cchDomainName)

            ' The buffers start as NAME_SIZE spaces. On success the counts are replaced with the
            ' lengths actually written, which the Left calls below use to drop the padding. The
            ' SID is freed before the result is checked, so it is released on both outcomes.
            Dim looked_up As Boolean = LookupAccountSid(RemotePC, Sid, Name, cchName, Domain, cchDomainName, Peuse)
            FreeStringSid(Sid)
            If Not looked_up Then Return ""

            ' An empty domain falls back to the machine name as the qualifier, so both branches
            ' produce the form qualifier\name.
            If cchDomainName > 0 Then
                SidName = Microsoft.VisualBasic.Left(Domain, cchDomainName) & "\" & Microsoft.VisualBasic.Left(Name, cchName)
            Else
                SidName = RemotePC & "\" & Microsoft.VisualBasic.Left(Name, cchName)
            End If
        Catch ex As Exception
            Return ""
        End Try
        Return SidName
    End Function

    ''' <summary>
    ''' Any nonzero value from GetSystemMetrics for the remote-session index counts as running in a
    ''' remote session.
    ''' </summary>
    Public Shared Function IsRemoteSession() As Boolean
        Dim ret As Integer = GetSystemMetrics(SM_REMOTESESSION)
        If ret <> 0 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Switches the current AppDomain's principal policy to Windows principals, so
    ''' Thread.CurrentPrincipal is expected to be the WindowsPrincipal of the running account, then
    ''' tests membership in the built-in Administrators role. The policy change stays in effect for
    ''' the AppDomain afterwards. An exception from the role check returns False.
    ''' </summary>
    Public Shared Function IsAdmin() As Boolean
        System.AppDomain.CurrentDomain.SetPrincipalPolicy(System.Security.Principal.PrincipalPolicy.WindowsPrincipal)
        Dim WindowsPrincipal As WindowsPrincipal = CType(System.Threading.Thread.CurrentPrincipal, WindowsPrincipal)
        Dim res As Boolean
        Try
            If WindowsPrincipal.IsInRole(WindowsBuiltInRole.Administrator) Then
                res = True
            Else
                res = False
            End If
        Catch ex As Exception
            Return False
        End Try
        Return res
    End Function

    Public Shared Function IsRemoteAdmin(ByVal MachineName As String, ByVal reg As Microsoft.Win32.RegistryKey, ByVal UID As String) As Boolean
        Dim isRemote As Boolean = False

        If IsNothing(UID) OrElse UID.Length = 0 Then Return False
        'check for pattern "domain\user"
        Dim UserName() = UID.Split("\"c)
        If UBound(UserName) <> 1 Then Return False
        Dim SidBufSize, DomBufSize, peUse As Integer
        ' This first call passes no buffers and zero sizes, so it fails but fills SidBufSize and
        ' DomBufSize with the required sizes. Its result is ignored, and the second call uses
        ' buffers of exactly those sizes.
        LookupAccountName(MachineName, UID, Nothing, SidBufSize, Nothing, DomBufSize, peUse)
        Dim BufDom As String = Space(DomBufSize)
        Dim BufSid As IntPtr = Marshal.AllocHGlobal(SidBufSize)
        Dim res As Boolean = LookupAccountName(MachineName, UID, BufSid, SidBufSize, BufDom, DomBufSize, peUse)
        If Not res Then
            Marshal.FreeHGlobal(BufSid)
            Return False
        End If

        Dim SidStr As String = SIDtoString(BufSid)
        ' The native SID buffer is released as soon as its string form exists; from here on only
        ' the string is used.
        Marshal.FreeHGlobal(BufSid)
        If IsNothing(SidStr) OrElse SidStr = "" Then Return False

        Try
            ' reg is expected to be a key whose direct children are named by user SID strings, so
            ' this path is relative to it.
            Dim sid_reg As String = SidStr & "\Software\Microsoft\Windows\CurrentVersion\Group Policy\GroupMembership"
            Dim gm As Microsoft.Win32.RegistryKey = reg.OpenSubKey(sid_reg)
            If Not IsNothing(gm) Then
                For Each value As String In gm.GetValueNames
                    If value.StartsWith("Group") Then
                        If gm.GetValue(value, "").ToString = "S-1-5-32-544" Then
                            isRemote = True
                            Exit For
                        End If
                    End If
                Next
                gm.Close()
            End If

        Catch ex As Security.SecurityException
            ' Access denial on the key is reported as not-admin. No other exception type is caught
            ' here, so any other exception reaches the caller.
            Return False
        End Try
        Return isRemote
    End Function

    ''' <summary>
    ''' Appends a block of context lines for ex and for each of its inner exceptions to the file
    ''' named by the ErrorLog setting. This happens only when that setting is non-empty and the
    ''' ErrorLogLevel setting is at least DetailLevel. For example, with ErrorLogLevel set to Errors
    ''' (1), a call with Full (2) writes nothing, while a call with Errors writes. If the file
    ''' cannot be written, the text is shown on the console or in a message box instead.
    ''' </summary>
    Public Shared Sub ErrorLog(ByVal ex As Exception, ByVal PC_Name As String, ByVal TableName As String, ByVal DetailLevel As ErrLogLevel)
        Dim et_Sb As New System.Text.StringBuilder
        Dim LogFile As String = My.Settings.ErrorLog
        Dim LogLevelString As String = My.Settings.ErrorLogLevel
        ' Enum.Parse throws when the setting is neither a member name nor a number, and nothing
        ' here catches that. The setting must therefore hold a level such as None, Errors or Full.
        Dim LogLevel As ErrLogLevel = CType([Enum].Parse(GetType(ErrLogLevel), LogLevelString), ErrLogLevel)
        ' The configured level and DetailLevel are compared as integers, which depends on the
        ' enum's ascending order.
        If LogFile = "" Or CType(LogLevel, Integer) < DetailLevel Then Exit Sub
        ' Each pass writes the full header again, followed by one exception's details, and then
        ' moves to its InnerException. A chain of three exceptions therefore produces three blocks
        ' in a single write.
        Do Until IsNothing(ex)
            ' A PC_Name other than the local machine is logged as the target, with the local
            ' machine as RemoteFrom. An empty or local name logs the local machine with an empty
            ' RemoteFrom. This comparison is case-sensitive, unlike the one in ConvUNC.
            If (PC_Name <> "") And (PC_Name <> Environment.MachineName) Then
                et_Sb.Append("PCName: " & PC_Name & vbCrLf)
                et_Sb.Append("RemoteFrom: " & Environment.MachineName & vbCrLf)
            Else
                et_Sb.Append("PCName: " & Environment.MachineName & vbCrLf)
                et_Sb.Append("RemoteFrom: " & vbCrLf)
            End If
            et_Sb.Append("UserName: " & Environment.UserName.ToLower & vbCrLf)
            et_Sb.Append("Date: " & Now & vbCrLf)
            Dim ExecAssembly As System.Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
            et_Sb.Append("Version: " & ExecAssembly.GetName.Name & " v" & ExecAssembly.GetName.Version.ToString & " (" & ExecAssembly.ImageRuntimeVersion & ")" & vbCrLf)
            et_Sb.Append("Table: " & TableName & vbCrLf)
            et_Sb.Append("DetailLevel: " & DetailLevel.ToString & vbCrLf)
            et_Sb.Append("Exception: " & ex.GetType.ToString & vbCrLf)
            et_Sb.Append("Error: " & ex.Message.TrimEnd(vbCrLf.ToCharArray) & vbCrLf)
            et_Sb.Append("Location: " & ex.StackTrace & vbCrLf)
            ex = ex.InnerException
        Loop
        Try
            ' FileMode.Append creates the file if it is missing and writes at its end. The whole
            ' text goes out in one WriteLine, followed by a blank separator line.
            Dim fs As New System.IO.FileStream(LogFile, IO.FileMode.Append)
            Dim s As New System.IO.StreamWriter(fs)
            s.WriteLine(et_Sb.ToString)
            s.WriteLine("")
            s.Close()
            fs.Close()
        Catch ex2 As Exception
            Dim ExecAssembly As System.Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly
            ' Chooses the fallback channel from the type that holds the entry point. A type
            ' deriving directly from Object, such as a module with Main, gets console output, a
            ' beep and a five-second pause so the text can be read. Any other type, such as a form
            ' class, gets a message box.
            If ExecAssembly.EntryPoint.DeclaringType.BaseType Is GetType(Object) Then
                Console.WriteLine("Can't record the error message" & vbCr & ex2.GetType.ToString & vbCr & ex2.Message & vbCr & vbCr & et_Sb.ToString)
                Microsoft.VisualBasic.Beep()
                System.Threading.Thread.Sleep(5000)
            Else
                MsgBox("Can't record the error message" & vbCr & ex2.GetType.ToString & vbCr & ex2.Message & vbCr & vbCr & et_Sb.ToString, MsgBoxStyle.Exclamation, "Unreportable Error")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes Message with a semicolon prefix and a trailing blank line to the same log file,
    ''' without checking ErrorLogLevel. Any failure, including an empty file setting, is swallowed.
    ''' </summary>
    Public Shared Sub ErrorLog(ByVal Message As String)
        Dim LogFile As String = My.Settings.ErrorLog
        Try
            Dim fs As New System.IO.FileStream(LogFile, IO.FileMode.Append)
            Dim s As New System.IO.StreamWriter(fs)
            s.WriteLine(";" & Message)
            s.WriteLine("")
            s.Close()
            fs.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reorders dt in place by colname, ascending. The rows are copied to a clone, dt is emptied,
    ''' and the clone's rows are imported back in the order Select returns, so callers keep the same
    ''' table object. With zero or one row the method returns at once. colname is placed straight
    ''' into a sort expression, so it must be a column name that Select accepts.
    ''' </summary>
    Public Shared Sub DataTableSort(ByVal dt As DataTable, ByVal colname As String)
        If dt.Rows.Count <= 1 Then Exit Sub
        Dim dtClone As DataTable = dt.Copy
        dt.Clear()
        Dim dRows() As DataRow = dtClone.Select(Nothing, colname & " ASC")
        For Each dr As DataRow In dRows
            dt.ImportRow(dr)
        Next
    End Sub

    ''' <summary>
    ''' Prefers the file's version string with commas turned into dots, so 1,2,3,4 becomes 1.2.3.4.
    ''' When that string is empty or absent, the four numeric version parts are joined instead. A
    ''' missing file returns an empty string.
    ''' </summary>
    Public Shared Function GetVersion(ByVal file As String) As String
        Dim version As String = ""
        If IO.File.Exists(file) Then
            Dim fileVer As FileVersionInfo = FileVersionInfo.GetVersionInfo(file)
            If fileVer.FileVersion <> "" Then
                version = fileVer.FileVersion.Replace(",", ".")
            Else
                version = fileVer.FileMajorPart & "." & fileVer.FileMinorPart & "." & fileVer.FileBuildPart & "." & fileVer.FilePrivatePart
            End If
        End If
        Return version
    End Function

    ''' <summary>
    ''' Maps a vendor string, plus the hexadecimal family and model digits at indices 13 and 14 of
    ''' s, to a processor name. For example, GenuineIntel with digits 6 and 8 gives Pentium III. s
    ''' must be at least 15 characters long with hex digits at those positions, or Substring or CInt
    ''' throws. An unknown vendor returns an empty string, and unlisted family and model pairs get a
    ''' generic family-and-model text.
    ''' </summary>
    Public Shared Function GetCPUType(ByVal vendor As String, ByVal s As String) As String
        Dim DispFam As Integer = CInt("&h" & s.Substring(13, 1))
        Dim DispMod As Integer = CInt("&h" & s.Substring(14, 1))
        Dim FullName As String = ""

        Select Case vendor
            Case "GenuineIntel"
                Select Case DispFam
                    Case 4
                        FullName = "80486"
                    Case 5
                        If DispMod < 4 Then
                            FullName = "Pentium"
                        Else
                            FullName = "Pentium MMX"
                        End If
                    Case 6
                        Select Case DispMod
                            Case 1
                                FullName = "Pentium Pro"
                            Case 3, 5
                                FullName = "Pentium II"
                            Case 6
                                FullName = "Celeron"
                            Case 7, 8
                                FullName = "Pentium III"
                            Case 9, 13
                                FullName = "Pentium M"
                            Case 10
                                FullName = "Pentium III Xeon"
                            Case 11
                                FullName = "Pentium III M"
                            Case Else
                                FullName = "Intel Family 6, model " & DispMod
                        End Select
                    Case 15
                        FullName = "Pentium 4"
                    Case Else
                        FullName = "Intel Family " & DispFam & ", model " & DispMod
                End Select
            Case "AuthenticAMD"
                Select Case DispFam
                    Case 4
                        FullName = "Am486"
                    Case 5
                        Select Case DispMod
                            Case 0, 1, 2, 3
                                FullName = "K5"
                            Case 6, 7
                                FullName = "K6"
                            Case 8
                                FullName = "K6-2"
                            Case 9
                                FullName = "K6-III"
                            Case Else
                                FullName = "AMD Family 5, model " & DispMod
                        End Select
                    Case 6
                        Select Case DispMod
                            Case 1, 2, 4, 6
                                FullName = "Athlon"
                            Case 3, 7
                                FullName = "Duron"
                            Case 8, 10
                                FullName = "Athlon XP"
                            Case Else
                                FullName = "AMD Family 6, model " & DispMod
                        End Select
                    Case 15
                        Select Case DispMod
                            Case 3
                                FullName = "Althon 64 x2"
                            Case 4
                                FullName = "Althon 64"
                            Case 5
                                FullName = "Operton"
                            Case 7
                                FullName = "Althon 64 FX"
                            Case Else
                                FullName = "AMD Family 15, model " & DispMod
                        End Select
                    Case Else
                        FullName = "AMD Family " & DispFam & ", model " & DispMod
                End Select
            Case "CyrixInstead"
                Select Case DispFam
                    Case 4
                        FullName = "MediaGX"
                    Case 5
                        FullName = "6x86"
                    Case 6
                        FullName = "6x86MX/MII"
                    Case Else
                        FullName = "Cyrix Family " & DispFam & ", model " & DispMod
                End Select
            ' For this vendor only the model digit decides the name; the family appears only in
            ' the fallback text.
            Case "CentaurHauls"
                Select Case DispMod
                    Case 4
                        FullName = "WinChip"
                    Case 8
                        FullName = "WinChip 2"
                    Case 9
                        FullName = "WinChip 3"
                    Case Else
                        FullName = "IDT Family " & DispFam & ", model " & DispMod
                End Select
            Case "RiseRiseRise"
                ' A model below 3 gives mP6 and any other model gives mP6-II, so this vendor has
                ' no fallback text.
                If DispMod < 3 Then FullName = "mP6" Else FullName = "mP6-II"
            Case "GenuineTMx86"
                Select Case DispFam
                    Case 5
                        FullName = "Transmeta TM5x00"
                    Case 15
                        FullName = "Transmeta TM8x00"
                    Case Else
                        FullName = "Transmeta Family " & DispFam & ", model " & DispMod
                End Select
        End Select
        Return FullName
    End Function

    ''' <summary>
    ''' Snaps a measured clock value to the nearest whole multiple of a bus frequency chosen by
    ''' divisor, then rounds to an integer. For example, raw 2394 with divisor 133 uses 133.3333:
    ''' 2394/133.3333 rounds to 18, and 18 × 133.3333 = 2399.9994 rounds to 2400. The divisors 400,
    ''' 532/533 and 800 use the 100, 133.3333 and 200 bases. Any other divisor uses 33.3333, and raw
    ''' 0 returns 0.
    ''' </summary>
    Public Shared Function RoundCPUSpeed(ByVal raw As Integer, ByVal divisor As Integer) As Integer
        If raw = 0 Then Return 0
        Dim FSB, temp As Double
        Select Case divisor
            Case 100 : FSB = 100
            Case 133 : FSB = 133.3333
            Case 166 : FSB = 166.6666
            Case 200 : FSB = 200
            Case 400 : FSB = 100
            Case 532, 533 : FSB = 133.3333
            Case 800 : FSB = 200
            Case Else : FSB = 33.3333
        End Select
        ' Math.Round uses banker's rounding, so a ratio exactly halfway between two multiples goes
        ' to the even one.
        temp = Math.Round(raw / FSB)
        Return CInt(Math.Round(temp * FSB))
    End Function

    ''' <summary>
    ''' Reads the 256-byte EDID value under the monitor's Device Parameters key to fill in the row's
    ''' name and diagonal size. Text from the descriptor blocks is collected, and the physical size
    ''' is worked out in inches. The name replaces Monitor only when Monitor is null or one of the
    ''' listed generic names, but Monitor_Size is set whenever the data passes the checks. A missing
    ''' key, a missing or wrongly sized value, or an all-zero start leaves dr untouched.
    ''' </summary>
    Public Shared Sub Monitor_EDID(ByVal reg As Microsoft.Win32.RegistryKey, ByVal KeyName As String, ByVal dr As SOSOSDataSet.MonitorRow)
        Dim MonitorSerialNumber, MonitorModel As String
        'get edid
        Dim EDIDPos As Integer() = {&H39, &H4B, &H5D, &H6F}
        Dim [eNum], eChar As Integer
        Dim eSize As Double
        Dim h_len, v_len As Double
        Dim ch As Byte()

        Dim reg2 As Microsoft.Win32.RegistryKey = reg.OpenSubKey("SYSTEM\CurrentControlSet\Enum\" & KeyName & "\Device Parameters", False)
        If IsNothing(reg2) Then Exit Sub

        ch = CType(reg2.GetValue("EDID"), Byte())
        If IsNothing(ch) Then reg2.Close() : Exit Sub
        If ch.Length <> 256 Then reg2.Close() : Exit Sub

        'skip blank EDID data
        [eNum] = 0
        ' Sums bytes 0 through &H18 (25 bytes); a zero total means the value holds no data, and
        ' nothing is written.
        For eChar = 0 To &H18
            [eNum] += ch(eChar)
        Next
        If [eNum] = 0 Then reg2.Close() : Exit Sub

        MonitorModel = ""
        MonitorSerialNumber = ""

        For Each Pos As Integer In EDIDPos
            eChar = Pos
            ' Tag &HFC collects text into MonitorModel and tag &HFE into MonitorSerialNumber.
            ' Reading stops at a byte of 10 or 0, or after 13 characters, and text from several
            ' matching blocks is concatenated.
            If ch(eChar) = &HFC Then
                For [eNum] = eChar + 2 To eChar + 14
                    If ch([eNum]) = 10 Or ch([eNum]) = 0 Then Exit For
                    MonitorModel = MonitorModel & Chr(ch([eNum]))
                Next
            End If
            If ch(eChar) = &HFE Then
                For [eNum] = eChar + 2 To eChar + 14
                    If ch([eNum]) = 10 Or ch([eNum]) = 0 Then Exit For
                    MonitorSerialNumber = MonitorSerialNumber & Chr(ch([eNum]))
                Next
            End If
        Next
        'get monitor size
        If ch(54) <> 0 Then
            ' When byte 54 is nonzero, bytes 66 and 67 are the low parts and the two nibbles of
            ' byte 68 the high parts of sizes in millimetres, divided by 25.4 to give inches. For
            ' example, byte 68 = &H10, byte 66 = 44 and byte 67 = 225 give 300 and 225 mm, which
            ' is 11.81 by 8.86 inches and a diagonal of 14.8.
            h_len = ((ch(68) \ 16) * 256 + ch(66)) / 25.4
            v_len = ((ch(68) And &HF) * 256 + ch(67)) / 25.4
        Else
            ' Otherwise bytes 21 and 22 are read as centimetres, multiplied by 10 to get
            ' millimetres, and converted to inches the same way.
            h_len = ch(21) * 10 / 25.4
            v_len = ch(22) * 10 / 25.4
        End If
        eSize = Math.Sqrt(h_len * h_len + v_len * v_len)
        eSize = Math.Round(eSize, 1)

        Dim name As String
        If MonitorSerialNumber = "" And MonitorModel = "" Then
            ' Without any descriptor text, the name falls back to the second backslash-separated
            ' part of KeyName, so KeyName must contain at least one backslash here.
            name = Split(KeyName, "\")(1)
        Else
            name = MonitorSerialNumber & " " & MonitorModel
        End If
        ' OrElse keeps dr.Monitor from being read when it is null, because reading a null column
        ' of a typed row throws; the generic-name tests run only for a non-null value.
        If dr.IsMonitorNull() OrElse (dr.Monitor = "Default Monitor" Or dr.Monitor = "Plug and Play Monitor" _
        Or dr.Monitor.StartsWith("ATI ")) Then dr.Monitor = name.Trim
        dr.Monitor_Size = eSize

        reg2.Close()
    End Sub

    Public Shared Function Format_IP(ByVal ip As String) As String
        Dim sb As New System.Text.StringBuilder
        If Not IsNothing(ip) Then
            Dim ips() As String = Microsoft.VisualBasic.Split(ip, ".")
            If UBound(ips) = 3 Then
                For i As Integer = 0 To 3
                    sb.AppendFormat("{0:000}", CInt(ips(i)))
                    If i <> 3 Then sb.Append(".")
                Next
            End If
        End If
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Recursively walks KeyName and all its subkeys, adding one QFE row for every key that has a
    ''' Description value. Level and Name are Static, so every call and caller shares them. Level
    ''' counts depth below the starting key. When a key exactly one level down is entered, its last
    ''' path segment becomes Name, the category for every row found beneath it. After a walk
    ''' completes normally, Level is back at 0 for the next top-level call.
    ''' </summary>
    Public Shared Sub GetQFE_2k(ByVal ds As SOSOSDataSet, ByVal reg As Microsoft.Win32.RegistryKey, ByVal KeyName As String)
        Static Level As Integer = 0
        Static Name As String
        Dim en_us As New System.Globalization.CultureInfo("en-US", True)

        Const _desc As String = "Description"
        Dim reg2 As Microsoft.Win32.RegistryKey = reg.OpenSubKey(KeyName, False)
        If IsNothing(reg2) Then Exit Sub

        ' InStrRev returns the 1-based position of the last backslash, which equals the 0-based
        ' index of the character after it, so Substring yields the final segment: A\B\Cat gives
        ' Cat.
        If Level = 1 Then Name = KeyName.Substring(InStrRev(KeyName, "\"))

        For Each subkey2_name As String In reg2.GetValueNames
            Dim value As String = subkey2_name
            Select Case value
                Case _desc
                    Dim dr As SOSOSDataSet.QFERow = ds.QFE.NewQFERow()
                    ' ds.SOS must already hold at least one row, because its first row supplies
                    ' the ID for every QFE row.
                    dr.ID_QFE = ds.SOS(0).ID
                    Dim Pos As Integer = InStrRev(KeyName, "\")
                    Dim t As String = KeyName.Substring(Pos)
                    ' A key named Filelist takes its QFE name from the parent segment instead. For
                    ' ...\X1\Filelist, Pos2 is the backslash before X1, and Mid extracts the
                    ' Pos-Pos2-1 characters between the two backslashes.
                    If String.Compare(t, "Filelist", True) = 0 Then
                        Dim Pos2 As Integer = InStrRev(KeyName, "\", Pos - 1)
                        dr.QFE = Microsoft.VisualBasic.Left(Mid(KeyName, Pos2 + 1, Pos - Pos2 - 1), ds.QFE.QFEColumn.MaxLength)
                    Else
                        dr.QFE = Microsoft.VisualBasic.Left(t, ds.QFE.QFEColumn.MaxLength)
                    End If
                    dr.QFE_Category = Microsoft.VisualBasic.Left(Name, ds.QFE.QFE_CategoryColumn.MaxLength)
                    dr.QFE_Description = Microsoft.VisualBasic.Left(reg2.GetValue(value).ToString, ds.QFE.QFE_DescriptionColumn.MaxLength)

                    ' BuildDate is parsed first and InstalledDate second, both with en-US rules.
                    ' When both parse, QFE_InstallDate keeps the installed date; a value that
                    ' fails to parse leaves the column as it was.
                    If Not IsNothing(reg2.GetValue("BuildDate")) Then
                        Dim build_date As Date
                        If Date.TryParse(reg2.GetValue("BuildDate").ToString, en_us, Globalization.DateTimeStyles.None, build_date) Then
                            dr.QFE_InstallDate = build_date
                        End If
                    End If
                    If Not IsNothing(reg2.GetValue("InstalledDate")) Then
                        Dim installed_date As Date
                        If Date.TryParse(reg2.GetValue("InstalledDate").ToString, en_us, Globalization.DateTimeStyles.None, installed_date) Then
                            dr.QFE_InstallDate = installed_date
                        End If
                    End If

                    ' Rows are keyed by ID_QFE and QFE, so the first key found for a given name
                    ' wins and later duplicates are dropped.
                    If IsNothing(ds.QFE.FindByID_QFEQFE(dr.ID_QFE, dr.QFE)) Then ds.QFE.AddQFERow(dr)
                Case Else
            End Select
        Next
        For Each subkey2_name As String In reg2.GetSubKeyNames
            Dim value As String = subkey2_name
            ' Level is raised around each recursive call and lowered after it returns, so each
            ' nested call sees its own depth.
            Level += 1
            GetQFE_2k(ds, reg, KeyName & "\" & value)
            Level -= 1
        Next
        reg2.Close()
    End Sub

    ''' <summary>
    ''' Same recursive walk and shared Level/Name category scheme as GetQFE_2k. Here, though, any
    ''' key holding at least one value becomes a row, named by its last path segment and described
    ''' by its default value, or by unknown when it has none. No dates are read.
    ''' </summary>
    Public Shared Sub GetQFE_9x(ByVal ds As SOSOSDataSet, ByVal reg As Microsoft.Win32.RegistryKey, ByVal KeyName As String)
        Static Level As Integer = 0
        Static Name As String
        Dim reg2 As Microsoft.Win32.RegistryKey = reg.OpenSubKey(KeyName, False)
        If IsNothing(reg2) Then Exit Sub

        If Level = 1 Then Name = KeyName.Substring(InStrRev(KeyName, "\"))

        If reg2.ValueCount > 0 Then
            Dim dr As SOSOSDataSet.QFERow = ds.QFE.NewQFERow()
            dr.ID_QFE = ds.SOS(0).ID
            dr.QFE = Microsoft.VisualBasic.Left(KeyName.Substring(InStrRev(KeyName, "\")), ds.QFE.QFEColumn.MaxLength)
            dr.QFE_Description = Microsoft.VisualBasic.Left(reg2.GetValue("", "unknown").ToString, ds.QFE.QFE_DescriptionColumn.MaxLength)
            dr.QFE_Category = Microsoft.VisualBasic.Left(Name, ds.QFE.QFE_CategoryColumn.MaxLength)
            If IsNothing(ds.QFE.FindByID_QFEQFE(dr.ID_QFE, dr.QFE)) Then ds.QFE.AddQFERow(dr)
        End If

        For Each subkey2_name As String In reg2.GetSubKeyNames
            Level += 1
            GetQFE_9x(ds, reg, KeyName & "\" & subkey2_name)
            Level -= 1
        Next
        reg2.Close()
    End Sub

    ''' <summary>
    ''' Reads only one level: every openable subkey of KeyName becomes a HotFix row named after the
    ''' subkey. It is described by its Comments value, or by the subkey name itself when that value
    ''' is empty or absent.
    ''' </summary>
    Public Shared Sub GetQFE_NT(ByVal ds As SOSOSDataSet, ByVal reg As Microsoft.Win32.RegistryKey, ByVal KeyName As String)
        Dim reg2 As Microsoft.Win32.RegistryKey = reg.OpenSubKey(KeyName, False)
        If IsNothing(reg2) Then Exit Sub

        For Each subkey2_name As String In reg2.GetSubKeyNames
            Dim reg3 As Microsoft.Win32.RegistryKey = reg2.OpenSubKey(subkey2_name, False)
            If IsNothing(reg3) Then Continue For

            Dim description = reg3.GetValue("Comments", "").ToString()
            If description = "" Then description = subkey2_name

            Dim dr As SOSOSDataSet.QFERow = ds.QFE.NewQFERow()
            dr.ID_QFE = ds.SOS(0).ID
            dr.QFE = Microsoft.VisualBasic.Left(subkey2_name, ds.QFE.QFEColumn.MaxLength)
            dr.QFE_Description = Microsoft.VisualBasic.Left(description, ds.QFE.QFE_DescriptionColumn.MaxLength)
            dr.QFE_Category = "HotFix"
            If IsNothing(ds.QFE.FindByID_QFEQFE(dr.ID_QFE, dr.QFE)) Then ds.QFE.AddQFERow(dr)
            reg3.Close()
        Next
        reg2.Close()
    End Sub

    ''' <summary>
    ''' Treats each subkey of KeyName as a product whose Patches subkey lists installed patches. The
    ''' product's category text is its InstallProperties DisplayName, which is empty when that value
    ''' is absent, or the subkey name when InstallProperties itself is missing. Only patches whose
    ''' display name contains a KB or Q identifier in parentheses become rows, named by that
    ''' identifier.
    ''' </summary>
    Public Shared Sub GetQFE_Office(ByVal ds As SOSOSDataSet, ByVal reg As Microsoft.Win32.RegistryKey, ByVal KeyName As String)
        Dim en_us As New System.Globalization.CultureInfo("en-US", True)
        Dim qfe_current As String
        Dim pname As String
        Dim reg5 As Microsoft.Win32.RegistryKey
        Dim reg2 As Microsoft.Win32.RegistryKey = reg.OpenSubKey(KeyName, False)

        If IsNothing(reg2) Then Exit Sub

        For Each subkey2_name As String In reg2.GetSubKeyNames
            qfe_current = subkey2_name
            Dim reg3 As Microsoft.Win32.RegistryKey = reg2.OpenSubKey(subkey2_name, False)
            If Not IsNothing(reg3) Then
                reg5 = reg3.OpenSubKey("InstallProperties", False)
                If Not IsNothing(reg5) Then
                    qfe_current = reg5.GetValue("DisplayName", "").ToString()
                    reg5.Close()
                End If
            End If

            Dim reg4 As Microsoft.Win32.RegistryKey = reg3.OpenSubKey("Patches", False)
            If Not IsNothing(reg4) Then
                Dim iname As String
                For Each subkey3_name As String In reg4.GetSubKeyNames
                    reg5 = reg4.OpenSubKey(subkey3_name, False)
                    If Not IsNothing(reg5) Then
                        pname = reg5.GetValue("DisplayName", "").ToString()
                        If pname = "" Then pname = subkey2_name
                        iname = ""
                        ' With Like, each # matches one digit, so exactly six digits must follow
                        ' KB or Q inside the parentheses. For example, Update (KB123456) gives the
                        ' 8 characters after the parenthesis, KB123456. If a name matches both
                        ' patterns, the Q check runs second and wins.
                        If pname Like "*(KB######)*" Then iname = pname.Substring(pname.IndexOf("(KB") + 1, 8)
                        If pname Like "*(Q######)*" Then iname = pname.Substring(pname.IndexOf("(Q") + 1, 7)
                        If iname <> "" Then
                            Dim dr As SOSOSDataSet.QFERow = ds.QFE.NewQFERow()
                            dr.ID_QFE = ds.SOS(0).ID
                            dr.QFE = Microsoft.VisualBasic.Left(iname, ds.QFE.QFEColumn.MaxLength)
                            dr.QFE_Description = Microsoft.VisualBasic.Left(pname, ds.QFE.QFE_DescriptionColumn.MaxLength)

                            Dim InstallDateString As String = reg5.GetValue("Installed", "").ToString()
                            ' An eight-character Installed value is taken as year, month and day
                            ' digits and rearranged into month/day/year for en-US parsing. Any
                            ' other length, or text that does not parse, leaves the date unset.
                            If InstallDateString.Length = 8 Then
                                InstallDateString = InstallDateString.Substring(4, 2) & "/" & InstallDateString.Substring(6, 2) & "/" & InstallDateString.Substring(0, 4)
                                If Date.TryParse(InstallDateString, en_us, Globalization.DateTimeStyles.None, Nothing) Then dr.QFE_InstallDate = Date.Parse(InstallDateString, en_us)
                            End If

                            dr.QFE_Category = Microsoft.VisualBasic.Left(qfe_current, ds.QFE.QFE_CategoryColumn.MaxLength)
                            If IsNothing(ds.QFE.FindByID_QFEQFE(dr.ID_QFE, dr.QFE)) Then ds.QFE.AddQFERow(dr)
                        End If
                        reg5.Close()
                    End If
                Next
                reg4.Close()
            End If

            reg3.Close()
        Next
        reg2.Close()
    End Sub

    ''' <summary>
    ''' For each subkey of KeyName, every value name becomes a row named KB plus the text before its
    ''' first tilde, so 123456~x gives KB123456. The description is the second underscore-separated
    ''' part of the subkey name, when there is one, and the category is HotFix. Repeated KB names
    ''' across values or subkeys collapse into the first row.
    ''' </summary>
    Public Shared Sub GetQFE_Vista(ByVal ds As SOSOSDataSet, ByVal reg As Microsoft.Win32.RegistryKey, ByVal KeyName As String)
        Dim reg2 As Microsoft.Win32.RegistryKey = reg.OpenSubKey(KeyName, False)
        If IsNothing(reg2) Then Exit Sub

        For Each subkey2_name As String In reg2.GetSubKeyNames
            Dim reg3 As Microsoft.Win32.RegistryKey = reg2.OpenSubKey(subkey2_name, False)
            If IsNothing(reg3) Then Continue For

            Dim name As String, bulid() As String
            For Each subkey3_name As String In reg3.GetValueNames
                Dim dr As SOSOSDataSet.QFERow = ds.QFE.NewQFERow()
                dr.ID_QFE = ds.SOS(0).ID
                name = "KB" & subkey3_name.Split("~"c)(0)
                dr.QFE = Microsoft.VisualBasic.Left(name, ds.QFE.QFEColumn.MaxLength)
                bulid = subkey2_name.Split("_"c)
                If bulid.Length > 1 Then dr.QFE_Description = Microsoft.VisualBasic.Left(bulid(1), ds.QFE.QFE_DescriptionColumn.MaxLength)
                dr.QFE_Category = "HotFix"
                If IsNothing(ds.QFE.FindByID_QFEQFE(dr.ID_QFE, dr.QFE)) Then ds.QFE.AddQFERow(dr)
            Next
            reg3.Close()
        Next
        reg2.Close()
    End Sub

    ''' <summary>
    ''' Recognises only three exact masks: &amp;H1F01FF is Full Control, &amp;H1301BF (generic read,
    ''' write and execute plus delete) is Change &amp; Read, and &amp;H1200A9 (read plus execute) is
    ''' Read. Any other value, including a superset of one of these, returns Error.
    ''' </summary>
    Public Shared Function MaskToString(ByVal mask As Integer) As String
        Select Case mask
            Case AccessType.FILE_ALL_ACCESS : Return "Full Control"
            Case AccessType.FILE_GENERIC_READ Or AccessType.FILE_GENERIC_WRITE Or AccessType.FILE_GENERIC_EXECUTE Or AccessType.DELETE : Return "Change & Read"
            Case AccessType.FILE_GENERIC_READ Or AccessType.FILE_GENERIC_EXECUTE : Return "Read"
            Case Else : Return "Error"
        End Select
    End Function

    ''' <summary>
    ''' Enables the restore, backup and security privileges on the current process token in one
    ''' AdjustTokenPrivileges call. It returns False if the token cannot be opened, a privilege name
    ''' lookup fails, or the adjust call fails. Once the token is open, the Finally block closes it
    ''' on every return path. RegLoadKey and RegUnLoadKey, used by MountHive and UnMountHive, need
    ''' the restore and backup privileges enabled.
    ''' </summary>
    Public Shared Function SetPrivileges() As Boolean

        Dim hToken, hProcess As IntPtr   ' handles to this process and its access token
        Dim lRestoreLuid, lBackupLuid, lSecurityLuid As Long  ' LUID values
        Dim Privileges As TOKEN_PRIVILEGES

        hProcess = System.Diagnostics.Process.GetCurrentProcess.Handle
        hToken = IntPtr.Zero
        If Not OpenProcessToken(hProcess, TOKEN_ADJUST_PRIVILEGES Or TOKEN_QUERY, hToken) Then Return False
        Try
            lRestoreLuid = 0
            If Not LookupPrivilegeValue(Nothing, SE_RESTORE_NAME, lRestoreLuid) Then Return False

            lBackupLuid = 0
            If Not LookupPrivilegeValue(Nothing, SE_BACKUP_NAME, lBackupLuid) Then Return False

            lSecurityLuid = 0
            If Not LookupPrivilegeValue(Nothing, SE_SECURITY_NAME, lSecurityLuid) Then Return False

            With Privileges
                .PrivilegeCount = 3
                .Privilege1.Luid = lRestoreLuid
                .Privilege1.Attributes = SE_PRIVILEGE_ENABLED
                .Privilege2.Luid = lBackupLuid
                .Privilege2.Attributes = SE_PRIVILEGE_ENABLED
                .Privilege3.Luid = lSecurityLuid
                .Privilege3.Attributes = SE_PRIVILEGE_ENABLED
            End With

            ' BufferLength 0 with no PreviousState buffer means the earlier state of these
            ' privileges is not captured, so this method cannot restore it.
            If Not AdjustTokenPrivileges(hToken, False, Privileges, 0, Nothing, Nothing) Then Return False
            Return True
        Finally
            CloseHandle(hToken)
        End Try
    End Function

    ''' <summary>
    ''' Returns 0 on success, or else the Win32 error code from the first call that failed. An empty
    ''' RemotePC uses the local HKEY_USERS predefined handle, which is never closed. A remote
    ''' connection is closed after the load, whether or not it succeeded.
    ''' </summary>
    Public Shared Function MountHive(ByVal RemotePC As String, ByVal keyname As String, ByVal HiveFile As String) As Integer
        Dim hReg As IntPtr
        Dim res As Integer
        ' An empty RemotePC uses the predefined HKEY_USERS handle directly. Otherwise the same
        ' root is opened on the named machine, with PC1 passed as \\PC1.
        If RemotePC = "" Then
            hReg = New IntPtr(HKEY_USERS)
        Else
            res = RegConnectRegistry("\\" & RemotePC, New IntPtr(HKEY_USERS), hReg)
            If res <> 0 Then Return res
        End If
        ' keyname becomes the name of the loaded hive beneath HKEY_USERS, and UnMountHive must
        ' later be given the same name.
        res = RegLoadKey(hReg, keyname, HiveFile)
        If hReg <> New IntPtr(HKEY_USERS) Then RegCloseKey(hReg)
        If res <> 0 Then Return res
        Return 0
    End Function

    ''' <summary>
    ''' Unloads the hive mounted as keyname beneath HKEY_USERS, locally or on RemotePC. It opens and
    ''' closes handles the same way as MountHive and returns 0 on success, or otherwise the Win32
    ''' error code from the first call that failed.
    ''' </summary>
    Public Shared Function UnMountHive(ByVal RemotePC As String, ByVal keyname As String) As Integer
        Dim hReg As IntPtr
        Dim res As Integer
        If RemotePC = "" Then
            hReg = New IntPtr(HKEY_USERS)
        Else
            res = RegConnectRegistry("\\" & RemotePC, New IntPtr(HKEY_USERS), hReg)
            If res <> 0 Then Return res
        End If
        res = RegUnLoadKey(hReg, keyname)
        If hReg <> New IntPtr(HKEY_USERS) Then RegCloseKey(hReg)
        If res <> 0 Then Return res
        Return 0
    End Function

    ''' <summary>
    ''' Pins the byte array so its address cannot move while native code reads it as a SID, resolves
    ''' it through the IntPtr overload, and then releases the pin.
    ''' </summary>
    Public Shared Function SidToName(ByVal RemotePC As String, ByVal RawSid As Byte()) As String
        Dim SidLog As String
        Dim Sid As IntPtr
        Dim pinned_Sid As Runtime.InteropServices.GCHandle = Runtime.InteropServices.GCHandle.Alloc(RawSid, Runtime.InteropServices.GCHandleType.Pinned)
        Sid = Runtime.InteropServices.Marshal.UnsafeAddrOfPinnedArrayElement(RawSid, 0)
        SidLog = SidToName(RemotePC, Sid)
        pinned_Sid.Free()
        Return SidLog
    End Function

    ''' <summary>
    ''' Converts a SID string to a native SID, resolves it, and frees it with FreeStringSid. Text
    ''' that does not convert is returned unchanged rather than an empty string.
    ''' </summary>
    Public Shared Function SidToName(ByVal RemotePC As String, ByVal sid_string As String) As String
        Dim Sid As IntPtr = StringToSID(sid_string)
        If Sid = IntPtr.Zero Then Return sid_string
        Dim SidLog As String = SidToName(RemotePC, Sid)
        FreeStringSid(Sid)
        Return SidLog
    End Function

    ''' <summary>
    ''' Resolves a native SID on RemotePC, where empty means the local machine, using 64-character
    ''' buffers. Success gives domain\name, or machine\name when the domain comes back empty, with
    ''' the local machine name used for an empty RemotePC. Failure, including names longer than the
    ''' buffers, returns the SID's string form instead.
    ''' </summary>
    Private Shared Function SidToName(ByVal RemotePC As String, ByVal sid As IntPtr) As String
        Dim Peuse As Integer
        Dim cchName, cchDomainName As Integer
        cchName = NAME_SIZE
        cchDomainName = NAME_SIZE
        Dim Name As String = Space(cchName)
        Dim Domain As String = Space(cchDomainName)

        If Not LookupAccountSid(RemotePC, sid, Name, cchName, Domain, cchDomainName, Peuse) Then
            Return SIDtoString(sid)
        End If

        Dim SidLog As String
        If cchDomainName > 0 Then
            SidLog = Microsoft.VisualBasic.Left(Domain, cchDomainName) & "\" & Microsoft.VisualBasic.Left(Name, cchName)
        Else
            If RemotePC = "" Then RemotePC = Environment.MachineName
            SidLog = RemotePC & "\" & Microsoft.VisualBasic.Left(Name, cchName)
        End If
        Return SidLog
    End Function

    ''' <summary>
    ''' When the OS major version is 4, ConvertSidToStringSidNT builds the string by hand. Otherwise
    ''' the API allocates the text, which is copied into a managed string before the native buffer
    ''' is freed.
    ''' </summary>
    Private Shared Function SIDtoString(ByVal sid As IntPtr) As String
        Dim ret As String
        Dim t_buf As IntPtr
        If Environment.OSVersion.Version.Major = 4 Then
            ret = ConvertSidToStringSidNT(sid)
        Else
            Call ConvertSidToStringSid(sid, t_buf)
            ret = Runtime.InteropServices.Marshal.PtrToStringAuto(t_buf)
            Runtime.InteropServices.Marshal.FreeHGlobal(t_buf)
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Pins the byte array for the duration of the native conversion and frees the pin afterwards.
    ''' </summary>
    Public Shared Function SIDtoString(ByVal sidbyte As Byte()) As String
        Dim SidLog As String
        Dim Sid As IntPtr
        Dim Pinned_Sid As Runtime.InteropServices.GCHandle = Runtime.InteropServices.GCHandle.Alloc(sidbyte, Runtime.InteropServices.GCHandleType.Pinned)
        Sid = Runtime.InteropServices.Marshal.UnsafeAddrOfPinnedArrayElement(sidbyte, 0)
        SidLog = SIDtoString(Sid)
        Pinned_Sid.Free()
        Return SidLog
    End Function

    ''' <summary>
    ''' Returns a native SID for SID text, or IntPtr.Zero when conversion fails. On version 4 the
    ''' SID is built by AllocateAndInitializeSid; elsewhere the API allocates it.
    ''' </summary>
    Public Shared Function StringToSID(ByVal buf As String) As IntPtr
        Dim Sid As IntPtr
        If Environment.OSVersion.Version.Major = 4 Then
            Sid = ConvertStringSidToSidNT(buf)
        Else
            If Not ConvertStringSidToSid(buf, Sid) Then Return Nothing
        End If
        Return Sid
    End Function

    ''' <summary>
    ''' Zero is ignored, so this may follow a failed StringToSID. The version test must stay in step
    ''' with the one in StringToSID, because the two paths allocate memory differently.
    ''' </summary>
    Private Shared Sub FreeStringSid(ByVal sid As IntPtr)
        If sid = IntPtr.Zero Then Exit Sub
        If Environment.OSVersion.Version.Major = 4 Then
            FreeSid(sid)
        Else
            Runtime.InteropServices.Marshal.FreeHGlobal(sid)
        End If
    End Sub

    ''' <summary>
    ''' Builds text of the form S-1-authority-sub1-sub2... from the SID's parts, and returns an
    ''' empty string for an invalid SID. If either of the two top authority bytes is nonzero, all
    ''' six bytes are written in hex, the first prefixed with 0x and the rest with x. Otherwise
    ''' bytes 2 to 5 form a big-endian number written in decimal, so bytes 0,0,0,0,0,5 give 5.
    ''' </summary>
    Private Shared Function ConvertSidToStringSidNT(ByVal Sid As IntPtr) As String
        If Not IsValidSid(Sid) Then Return ""
        Dim sb As New System.Text.StringBuilder
        sb.Append("S-1-")
        Dim ps As IntPtr = GetSidIdentifierAuthority(Sid)
        Dim psia As SID_IDENTIFIER_AUTHORITY = CType(Marshal.PtrToStructure(ps, GetType(SID_IDENTIFIER_AUTHORITY)), SID_IDENTIFIER_AUTHORITY)
        ps = GetSidSubAuthorityCount(Sid)
        Dim sc As Integer = Runtime.InteropServices.Marshal.ReadInt16(ps)
        If psia.Value(0) <> 0 Or psia.Value(1) <> 0 Then
            sb.AppendFormat("0x{0:x2}", psia.Value(0))
            sb.AppendFormat("x{0:x2}", psia.Value(1))
            sb.AppendFormat("x{0:x2}", psia.Value(2))
            sb.AppendFormat("x{0:x2}", psia.Value(3))
            sb.AppendFormat("x{0:x2}", psia.Value(4))
            sb.AppendFormat("x{0:x2}", psia.Value(5))
        Else
            Dim psiaValue As Int64

            psiaValue = psia.Value(5)
            psiaValue += psia.Value(4) * &H100
            psiaValue += psia.Value(3) * &H10000
            psiaValue += psia.Value(2) * &H1000000
            sb.Append(psiaValue.ToString)
        End If
        Dim i As Integer
        ' sc is read through the pointer that GetSidSubAuthorityCount returns. Each sub-authority
        ' is then read as a 32-bit value, in index order from 0 to sc-1, and appended after a
        ' dash.
        For i = 0 To sc - 1
            ps = GetSidSubAuthority(Sid, i)
            Dim sv As Integer = Runtime.InteropServices.Marshal.ReadInt32(ps)
            sb.Append("-" & sv.ToString)
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Parses text of the form S-1-authority-sub... and builds a SID with AllocateAndInitializeSid.
    ''' Text with fewer than three dash-separated parts, or not starting with S and 1, returns
    ''' IntPtr.Zero. The authority is either 0x followed by 12 hex digits (14 characters in all),
    ''' read as six bytes, or a decimal UInt32 stored big-endian in bytes 2 to 5 with bytes 0 and 1
    ''' left at zero.
    ''' </summary>
    Private Shared Function ConvertStringSidToSidNT(ByVal buf As String) As IntPtr
        Dim Sid As IntPtr
        Dim csubauth(7) As UInt32
        Dim psia As New SID_IDENTIFIER_AUTHORITY

        Dim s_buf() As String = buf.Split("-"c)
        If s_buf.Length < 3 Then Return Nothing
        If s_buf(0) <> "S" Or s_buf(1) <> "1" Then Return Nothing

        ReDim psia.Value(5)
        Dim i As Integer
        If s_buf(2).StartsWith("0x") And s_buf(2).Length = 14 Then
            For i = 0 To 5
                psia.Value(i) = CByte("&h" & s_buf(2).Substring((i * 2) + 2, 2))
            Next
        Else
            ' On a little-endian machine BitConverter yields the least significant byte first, so
            ' b(5 - i) reverses the order: for 5 the bytes are 5,0,0,0, and Value ends up as
            ' 0,0,0,0,0,5.
            Dim b() As Byte = BitConverter.GetBytes(Convert.ToUInt32(s_buf(2)))
            For i = 2 To 5
                psia.Value(i) = b(5 - i)
            Next
        End If
        ' At most eight sub-authorities fit in csubauth; more parts run past the array and throw,
        ' and a non-numeric part makes Convert.ToUInt32 throw. Unused slots stay at 0, and the
        ' count passed to AllocateAndInitializeSid tells it how many slots are used.
        Dim nsubauth As Integer = s_buf.Length - 3
        For i = 0 To nsubauth - 1
            csubauth(i) = Convert.ToUInt32(s_buf(i + 3))
        Next
        If Not AllocateAndInitializeSid(psia, CByte(nsubauth), csubauth(0), csubauth(1), csubauth(2), csubauth(3), csubauth(4), csubauth(5), csubauth(6), csubauth(7), Sid) Then Return Nothing

        Return Sid
    End Function

    ''' <summary>
    ''' Writes each byte as two uppercase hex digits, so &amp;H0A followed by &amp;HFF gives 0AFF.
    ''' Nothing or an empty array returns Nothing, not an empty string.
    ''' </summary>
    Public Shared Function ByteArrayToString(ByVal b() As Byte) As String
        Dim i As Integer
        Dim sb As New System.Text.StringBuilder
        If IsNothing(b) OrElse b.Length = 0 Then Return Nothing
        For i = 0 To b.Length - 1
            sb.AppendFormat("{0:X2}", b(i))
        Next
        Return sb.ToString
    End Function

End Class
