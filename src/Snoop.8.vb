' Reads the machine's video adapters and installed antivirus details, and writes them as rows into
' the typed data set `ds`, keyed by the shared `ID`. Video data comes from WMI instances queried
' through the shared `wmi` searcher. Antivirus data comes from log files, executable file
' versions, folder names and a registry value, all located through `ConvUNC(RemotePC, SystemDrive
' & ...)`. Failures become rows with a child ID of -1 and an "Error" text, and are passed to
' `ErrorLog`. `Dispose` unmounts the hives marked in `ProfileList`, and `disposed` keeps that from
' running twice.
Imports Microsoft.Win32
Imports System.Management
Imports System
Imports System.Globalization
Imports System.Security
Imports System.IO
Imports System.Collections.Generic
Imports System.Runtime.InteropServices

Partial Public Class Snoop
    Implements IDisposable

    ''' <summary>
    ''' Queries `Win32_VideoController` and adds one row per kept adapter. If none is kept, it
    ''' queries `Win32_VideoConfiguration` instead; any exception ends both loops and leaves one
    ''' error row.
    ''' </summary>
    Public Sub GetVideo()
        'http://www.microsoft.com/whdc/system/bus/pci/pci2.mspx
        Dim Video_Count As Integer
        Dim Video_Frequency As Double
        Dim avideoRow As SOSOSDataSet.VideoRow
        Dim Object_Video As ManagementObject

        Try
            ' `Video_Count` counts only the rows actually added, so it also serves as the next
            ' `Video_ID`, giving numbers 0, 1, 2 with no gaps.
            Video_Count = 0
            wmi.Path.RelativePath = "Win32_VideoController"
            For Each Object_Video In wmi.GetInstances
                avideoRow = ds.Video.NewVideoRow
                avideoRow.ID_Video = ID
                avideoRow.Video_ID = Video_Count
                avideoRow.Video = Left(Object_Video("Caption").ToString, ds.Video.VideoColumn.MaxLength)
                If Not IsNothing(Object_Video("CurrentRefreshRate")) Then
                    Try
                        ' Resetting to 0 before converting means a failed conversion leaves 0,
                        ' which the range check rejects, instead of reusing the previous adapter's
                        ' rate.
                        Video_Frequency = 0
                        Video_Frequency = Convert.ToDouble(Object_Video("CurrentRefreshRate"))
                    Catch
                    End Try
                    ' Only rates strictly between 0 and 500 are stored. Otherwise
                    ' `Video_Frequency` stays null on the row, and that null decides below whether
                    ' a second or later adapter is kept.
                    If Video_Frequency > 0 And Video_Frequency < 500 Then
                        avideoRow.Video_Frequency = CInt(Video_Frequency)
                    End If
                End If
                If Not IsNothing(Object_Video("CurrentScanMode")) Then
                    ' `Choose` is 1-based, so scan mode 1 maps to "Other", 2 to "Unknown", 3 to
                    ' "Interlaced" and 4 to "Non-Interlaced".
                    avideoRow.Video_ScanMode = Choose(Convert.ToInt32(Object_Video("CurrentScanMode")), "Other", "Unknown", "Interlaced", "Non-Interlaced").ToString
                End If
                If Not IsNothing(Object_Video("DriverVersion")) Then
                    avideoRow.Video_Driver = Left(Object_Video("DriverVersion").ToString, ds.Video.Video_DriverColumn.MaxLength)
                End If
                If Not IsNothing(Object_Video("AdapterRAM")) Then
                    ' Bytes are divided by 1048576 and rounded with `CInt`, so 268435456 bytes is
                    ' stored as 256.
                    avideoRow.Video_AdapterRAM = CInt(Convert.ToDouble(Object_Video("AdapterRAM")) / 1048576)
                End If
                If Not IsNothing(Object_Video("CurrentHorizontalResolution")) Then
                    ' The vertical value is read only when the horizontal one is non-null, giving
                    ' text such as "1024x768".
                    avideoRow.Video_Resolution = Object_Video("CurrentHorizontalResolution").ToString & "x" & Object_Video("CurrentVerticalResolution").ToString
                End If
                If Not IsNothing(Object_Video("CurrentBitsPerPixel")) Then
                    avideoRow.Video_ColorDepth = Convert.ToInt32(Object_Video("CurrentBitsPerPixel"))
                End If
                ' Only add the Card Info
                If Video_Count = 0 Or Not avideoRow.IsVideo_FrequencyNull Then
                    ' The first adapter is always kept; a later one is kept only when it got a
                    ' refresh rate. A dropped entry does not advance `Video_Count`.
                    ds.Video.AddVideoRow(avideoRow)
                    Video_Count += 1
                End If
            Next

            ' Web 2000
            If ds.Video.Count = 0 Then
                ' This fallback runs only when the first query added nothing. Every instance it
                ' returns is added, with no refresh-rate filter.
                Video_Count = 0
                wmi.Path.RelativePath = "Win32_VideoConfiguration"
                For Each Object_Video In wmi.GetInstances
                    avideoRow = ds.Video.NewVideoRow
                    avideoRow.ID_Video = ID
                    avideoRow.Video_ID = Video_Count
                    avideoRow.Video = Left(Object_Video("AdapterDescription").ToString, ds.Video.VideoColumn.MaxLength)
                    If Not IsNothing(Object_Video("RefreshRate")) Then
                        Try
                            Video_Frequency = 0
                            Video_Frequency = Convert.ToDouble(Object_Video("RefreshRate"))
                        Catch
                        End Try
                        If Video_Frequency > 0 And Video_Frequency < 500 Then
                            avideoRow.Video_Frequency = CInt(Video_Frequency)
                        End If
                    End If
                    If Not IsNothing(Object_Video("ScanMode")) Then
                        avideoRow.Video_ScanMode = Left(Object_Video("ScanMode").ToString, ds.Video.Video_ScanModeColumn.MaxLength)
                    End If
                    avideoRow.Video_Driver = Left(Object_Video("InstalledDisplayDrivers").ToString, ds.Video.Video_DriverColumn.MaxLength)
                    If Not IsNothing(Object_Video("AdapterRAM")) Then
                        avideoRow.Video_AdapterRAM = CInt(Convert.ToDouble(Object_Video("AdapterRAM")) / 1048576)
                    End If
                    If Not IsNothing(Object_Video("HorizontalResolution")) Then
                        avideoRow.Video_Resolution = Object_Video("HorizontalResolution").ToString & "x" & Object_Video("VerticalResolution").ToString
                    End If
                    If Not IsNothing(Object_Video("BitsPerPixel")) Then
                        avideoRow.Video_ColorDepth = Convert.ToInt32(Object_Video("BitsPerPixel"))
                    End If
                    ds.Video.AddVideoRow(avideoRow)
                    Video_Count += 1
                Next
            End If

        Catch ex As Exception
            ' Rows added before the exception stay in the table; the row being built is discarded
            ' and replaced by the error row with `Video_ID` -1.
            avideoRow = ds.Video.NewVideoRow
            avideoRow.ID_Video = ID
            avideoRow.Video_ID = -1
            avideoRow.Video = Left("Error: " & ex.Message, ds.Video.VideoColumn.MaxLength)
            ds.Video.AddVideoRow(avideoRow)
            ErrorLog(ex, MachineName, "Video", ErrLogLevel.Errors)
        End Try
    End Sub
    ''' <summary>
    ''' Finds the first existing log folder from `Path`, then parses each "*.log" file in it line by
    ''' line into `Virus` rows.
    ''' </summary>
    Public Sub GetVirus()

        Dim actionString As String
        Dim Count As Integer
        Dim thedateString As String
        Dim Year As Integer
        Dim Month As Integer
        Dim Day As Integer
        Dim Hour As Integer
        Dim Minute As Integer
        Dim Second As Integer
        Dim aVirusRow As SOSOSDataSet.VirusRow
        Dim found As Boolean

        Dim fs As FileStream
        Dim Strings() As String
        Dim Path() As String = {"\Documents and Settings\All Users\Application Data\Symantec\Norton AntiVirus Corporate Edition\7.5\Logs", _
                                "\Documents and Settings\All Users\Application Data\Symantec\Symantec AntiVirus Corporate Edition\7.5\Logs", _
                                "\WINNT\Profiles\All Users\Application Data\Symantec\Norton AntiVirus Corporate Edition\7.5\logs", _
                                "\WINNT\Profiles\All Users\Application Data\Symantec\Symantec AntiVirus Corporate Edition\7.5\logs", _
                                "\Program Files\Norton AntiVirus\logs", _
                                "\Program Files\NAVNT\Logs", _
                                "\Program Files\NAV\logs"}

        found = False
        Dim LogPath As String = ""
        ' `LogPath` is declared outside the loop, so after `Exit For` it still holds the folder
        ' that was found. Errors while checking a folder are swallowed, and the search moves on to
        ' the next entry.
        For Each LogPath In Path
            Try
                If Directory.Exists(ConvUNC(RemotePC, SystemDrive & LogPath)) Then
                    found = True
                    Exit For
                End If
            Catch
            End Try
        Next

        ' With no folder found, a single -1 row is added and no files are read.
        If Not found Then
            aVirusRow = ds.Virus.NewVirusRow
            aVirusRow.ID_Virus = ID
            aVirusRow.Virus_ID = -1
            aVirusRow.Virus_Name = "Error: Can't locate log directory"
            ds.Virus.AddVirusRow(aVirusRow)
            Exit Sub
        End If

        Count = 0
        ' Listing the files is outside the per-file `Try`, so an error here goes to the caller.
        ' Errors inside one file stop only that file.
        For Each filetext As String In Directory.GetFiles(ConvUNC(RemotePC, SystemDrive & LogPath), "*.log")
            Try
                fs = New FileStream(filetext, FileMode.Open, FileAccess.Read)
                Dim Fr As StreamReader = New StreamReader(fs)
                While Fr.Peek > -1
                    Strings = Split(Fr.ReadLine, ",")
                    ' At least 11 comma-separated fields (index 10) are required, because the
                    ' default case reads `Strings(10)`.
                    If UBound(Strings) >= 10 Then

                        ' Lines of type "5" and "45" are always taken, because AndAlso binds tighter
                        ' than OrElse; a type "14" line is taken only when field 13 has "err=" after
                        ' its first character.
                        If (Strings(1) = "5") OrElse (Strings(1) = "45") OrElse (Strings(1) = "14") AndAlso UBound(Strings) >= 13 AndAlso (Strings(13).IndexOf("err=") > 0) Then
                            ' Example:
                            'Del D4 05 08 0D 28 2A 
                            '0001000111011010000001010000100000110010001010100010100000
                            Year = CInt("&H" & Strings(0).Substring(0, 2))
                            ' The first field holds six two-digit hex pairs: year, month, day,
                            ' hour, minute, second. Each pair goes through `CInt("&H" & pair)`, so
                            ' "0B" gives 11.
                            Month = CInt("&H" & Strings(0).Substring(2, 2))
                            Day = CInt("&H" & Strings(0).Substring(4, 2))
                            Hour = CInt("&H" & Strings(0).Substring(6, 2))
                            Minute = CInt("&H" & Strings(0).Substring(8, 2))
                            Second = CInt("&H" & Strings(0).Substring(10, 2))

                            ' `+` binds tighter than `&`, so the offsets are added before
                            ' concatenation. The year is counted from 1970 and the month from
                            ' zero; stored month 11 becomes 12.
                            thedateString = Year + 1970 & "/" & Month + 1 & "/" & Day & " " & Hour & ":" & Minute & ":" & Second

                            aVirusRow = ds.Virus.NewVirusRow
                            aVirusRow.ID_Virus = ID
                            aVirusRow.Virus_ID = Count
                            ' The text is in year/month/day order and is parsed with the shared
                            ' `culture`; a value that does not parse throws, which ends this file.
                            aVirusRow.Virus_Date = DateTime.Parse(thedateString, culture)
                            aVirusRow.Virus_User = Left(Strings(5), ds.Virus.Virus_UserColumn.MaxLength)
                            ' Types "14" and "45" take the name from field 13. All other accepted
                            ' types, "5" here, take name, location and action from fields 6, 7 and
                            ' 10.
                            Select Case Strings(1)
                                Case "14"
                                    ' Quarrantine Item Restored
                                    aVirusRow.Virus_Name = Left(Strings(13), ds.Virus.Virus_NameColumn.MaxLength)
                                Case "45"
                                    ' Tamper Attempt
                                    aVirusRow.Virus_Name = Left(Strings(13), ds.Virus.Virus_NameColumn.MaxLength)
                                    aVirusRow.Virus_Action = "Tamper Attempt"
                                Case Else
                                    aVirusRow.Virus_Name = Left(Strings(6), ds.Virus.Virus_NameColumn.MaxLength)
                                    aVirusRow.Virus_Location = Left(Strings(7), ds.Virus.Virus_LocationColumn.MaxLength)
                                    ' The first character of field 10 picks the action from 1 to
                                    ' 6. `Choose` returns Nothing outside that range, which
                                    ' becomes "Unknown". A non-digit makes `CInt` throw.
                                    actionString = Choose(CInt(Strings(10).Substring(0, 1)), "Quarantined", "Renamed", "Deleted", "Left Alone", "Cleaned", "Cleaned or Macros Deleted")
                                    If IsNothing(actionString) Then
                                        actionString = "Unknown"
                                    End If
                                    aVirusRow.Virus_Action = actionString
                            End Select
                            ds.Virus.AddVirusRow(aVirusRow)
                            ' `Count` runs across all files, so `Virus_ID` values stay unique for
                            ' this `ID` even when several logs are read.
                            Count += 1
                        End If

                    End If
                End While
                Fr.Close()
                fs.Close()
            Catch ex As Exception
                ' Rows already added from this file are kept, and the remaining lines of the file
                ' are skipped.
                If Not IsNothing(fs) Then fs.Close()
                aVirusRow = ds.Virus.NewVirusRow
                aVirusRow.ID_Virus = ID
                aVirusRow.Virus_ID = -1
                aVirusRow.Virus_Name = Left("Error: " & ex.Message, ds.Virus.Virus_NameColumn.MaxLength)
                ' Only the first failing file's error row is kept under -1.
                If IsNothing(ds.Virus.FindByID_VirusVirus_ID(ID, -1)) Then ds.Virus.AddVirusRow(aVirusRow)
                ' Every failing file is logged, even though only one error row is stored.
                ErrorLog(ex, MachineName, "Virus", ErrLogLevel.Errors)
            End Try
        Next filetext

    End Sub

    ''' <summary>
    ''' Fills the single `SOS` row with the antivirus executable's version, a definitions date taken
    ''' from a folder name, and the last scan time from the registry. Any exception puts the error
    ''' text into `Virus_Version`.
    ''' </summary>
    Public Sub GetVirusSummary()
        Dim version As System.Diagnostics.FileVersionInfo
        Dim AVPath() As String = {"\Program Files\Norton Antivirus\", "\Program Files\NAVNT\", "\Program Files\Norton SystemWorks\Norton Antivirus\", "\Program Files\Symantec_Client_Security\Symantec Antivirus\", _
                                    "\Program Files\Symantec Client Security\Symantec Antivirus\", "\Program Files\Symantec Antivirus\"}
        Dim AVFile() As String = {"navw32.exe", "navwnt.exe", "vpc32.exe"}
        Dim ix, iy As Integer
        Dim lastscandate(0 To 8) As Byte
        Dim filepath As String
        Dim regKey As RegistryKey
        Dim TempString As String
        Dim DefsDir As String
        Dim strDefs As String
        Dim TextString As String

        Try
            ' Folders are tried in array order and, within each, the file names; the first
            ' existing file wins.
            For ix = 0 To UBound(AVPath)
                For iy = 0 To UBound(AVFile)
                    filepath = ConvUNC(RemotePC, SystemDrive & AVPath(ix) & AVFile(iy))
                    If File.Exists(filepath) Then
                        version = Diagnostics.FileVersionInfo.GetVersionInfo(filepath)
                        ds.SOS(0).Virus_Version = Left(version.FileVersion, ds.SOS.Virus_VersionColumn.MaxLength)
                        Exit For
                    End If
                Next
                ' The outer loop stops once `Virus_Version` is set. This depends on the column
                ' being null on entry; otherwise only the first folder is searched.
                If Not ds.SOS(0).IsVirus_VersionNull Then Exit For
            Next

            ' Virus Definitions
            DefsDir = ""
            TempString = ConvUNC(RemotePC, SystemDrive & "\Program Files\Common Files\Symantec Shared\VirusDefs\")
            If Directory.Exists(TempString) Then
                For Each FilesList As String In Directory.GetDirectories(TempString).OrderBy(Function(d) d, StringComparer.OrdinalIgnoreCase)
                    ' Only subfolders with a numeric name count. The last such folder in name
                    ' order wins, as in Windows' GetDirectories order.
                    If IsNumeric(Path.GetFileName(FilesList)) Then
                        DefsDir = FilesList
                    End If
                Next
                ' The folder name is expected as YYYYMMDD. Its first eight characters are
                ' rearranged to MM/DD/YYYY, and shorter names are skipped.
                strDefs = Path.GetFileName(DefsDir)
                If strDefs.Length >= 8 Then
                    TempString = strDefs.Substring(4, 2) & "/" & strDefs.Substring(6, 2) & "/" & strDefs.Substring(0, 4)
                    ' `TryParse` checks the text first, so a name that is numeric but not a valid
                    ' date, or a culture that reads the order differently, leaves `Virus_Defs`
                    ' unset instead of throwing.
                    If Date.TryParse(TempString, culture, Globalization.DateTimeStyles.None, Nothing) Then
                        ds.SOS(0).Virus_Defs = DateTime.Parse(TempString, culture)
                    End If
                End If
            End If

            ' Last Full Scan Date
            regKey = reg_hklm.OpenSubKey("SOFTWARE\Intel\LANDesk\VirusProtect6\CurrentVersion", False)
            ' A missing key or value leaves `Virus_Scan` unset; this is not treated as an error.
            If Not IsNothing(regKey) Then
                If Not IsNothing(regKey.GetValue("TimeOfLastScan")) Then
                    lastscandate = CType(regKey.GetValue("TimeOfLastScan"), Byte())
                    ' From the registry bytes, index 0 is the year counted from 1970, index 1 a
                    ' zero-based month, index 2 the day, and indexes 3 to 5 the time, padded to
                    ' two digits. Adding 1 to a `Byte` yields an `Integer`, so a month byte of 255
                    ' cannot overflow.
                    TextString = lastscandate(1) + 1 & "/" & lastscandate(2) & "/" & lastscandate(0) + 1970 & " " & Format(lastscandate(3), "00") & ":" & Format(lastscandate(4), "00") & ":" & Format(lastscandate(5), "00")
                    If Date.TryParse(TextString, culture, Globalization.DateTimeStyles.None, Nothing) Then
                        ' Avoid converting invalid text date error
                        ds.SOS(0).Virus_Scan = DateTime.Parse(TextString, culture)
                    End If
                End If
                ' The key is closed only on the success path; an exception between opening and
                ' here skips this line.
                regKey.Close()
            End If

        Catch ex As Exception
            ' The error text is stored in the version column, overwriting any version already
            ' found.
            ds.SOS(0).Virus_Version = Left("Error:" & ex.Message, ds.SOS.Virus_VersionColumn.MaxLength)
            ErrorLog(ex, MachineName, "VirusSummary", ErrLogLevel.Errors)
        End Try
    End Sub

#Region " IDisposable Support (in Partial Main Class) "
    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).  
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' `disposed` is set even when `disposing` is False, so a second call does nothing at all.
        If Not Me.disposed Then
            If disposing Then
                Dim hive As String
                Dim value As String
                Dim Located As Boolean
                Dim errorfound As Integer
                Dim ex As System.ComponentModel.Win32Exception

                Located = False
                For Each hive In ProfileList.Keys
                    value = ProfileList(hive)
                    ' Let's Unmount Hive
                    If value.StartsWith("*") Then
                        ' A leading "*" marks a hive this object mounted. The marker is stripped
                        ' to get the name passed to `UnMountHive`, and unmarked entries are left
                        ' alone.
                        errorfound = UnMountHive(RemotePC, value.TrimStart("*"c))
                        ' A nonzero return is treated as a Win32 error code. Only the first
                        ' failure is logged, but every marked hive is still attempted.
                        If errorfound <> 0 And Not Located Then
                            ex = New ComponentModel.Win32Exception(errorfound)
                            ErrorLog(ex, MachineName, "UnmountHives", ErrLogLevel.Full)
                            Located = True
                        End If
                    End If
                Next
            End If

        End If
        Me.disposed = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Cleanup has already run through `Dispose(True)`, so the finalizer is suppressed.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ''' <summary>
    ''' `Long64` shares its 8 bytes with `date_lo` at offset 0 and `date_hi` at offset 4. Writing
    ''' one 64-bit value lets it be read back as two 32-bit halves without shifting, and the
    ''' reverse.
    ''' </summary>
    <StructLayout(LayoutKind.Explicit)> _
    Private Structure LongDate
        <FieldOffset(0)> Public Long64 As Long
        <FieldOffset(0)> Public date_lo As Integer
        <FieldOffset(4)> Public date_hi As Integer
    End Structure

End Class
