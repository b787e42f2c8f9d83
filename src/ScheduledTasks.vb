Imports System.IO
Imports System.Text

''' <summary>
''' Reads the Task Scheduler job files (*.job) of a machine's Windows folder. The binary layout
''' is the .JOB file format of Microsoft's published MS-TSCH specification (section 2.4): a
''' 68-byte fixed-length section, then the variable-length section with its strings and triggers.
''' </summary>
Public Class ScheduledTasks
    ' Offsets in the fixed-length section (FIXDLEN_DATA).
    Private Const FIXDLEN_SIZE As Integer = 68
    Private Const OFS_FILEVERSION As Integer = 2
    Private Const OFS_APPNAMELENOFFSET As Integer = 20
    Private Const OFS_TRIGGEROFFSET As Integer = 22
    Private Const OFS_EXITCODE As Integer = 40
    Private Const OFS_STATUS As Integer = 44
    Private Const OFS_FLAGS As Integer = 48
    Private Const OFS_LASTRUN As Integer = 52
    Private Const TASK_FLAG_DISABLED As Integer = &H4
    Private Const TRIGGER_SIZE As Integer = 48

    Private Shared ReadOnly DayNames() As String = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
    Private Shared ReadOnly WeekNames() As String = {"first", "second", "third", "fourth", "last"}

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Adds one Tasks row per job file in SystemRoot\Tasks, numbered from 0 in file name order.
    ''' A file that is not a job file throws, and GetTasks turns that into its error row.
    ''' </summary>
    Public Sub GetTaskInfo(ByVal MachineName As String, ByVal ID As String, ByVal SystemRoot As String, ByVal Tasks As SOSOSDataSet.TasksDataTable)
        Dim files() As String = Directory.GetFiles(ConvUNC(MachineName, SystemRoot & "\Tasks"), "*.job")
        Array.Sort(files, StringComparer.OrdinalIgnoreCase)
        Dim tid As Integer = 0
        For Each jobfile As String In files
            Dim b() As Byte = File.ReadAllBytes(jobfile)
            If b.Length < FIXDLEN_SIZE + 2 OrElse BitConverter.ToUInt16(b, OFS_FILEVERSION) <> 1 Then
                Throw New InvalidDataException(Path.GetFileName(jobfile) & " is not a job file")
            End If

            Dim r As SOSOSDataSet.TasksRow
            r = Tasks.NewTasksRow
            r.ID_Tasks = ID
            r.Task_ID = tid
            r.Task_JobName = Left(Path.GetFileNameWithoutExtension(jobfile), Tasks.Task_JobNameColumn.MaxLength)

            ' Variable-length section: Application Name, Parameters, Working Directory, Author and
            ' Comment follow each other from the offset the fixed section gives.
            Dim pos As Integer = BitConverter.ToUInt16(b, OFS_APPNAMELENOFFSET)
            Dim command As String = ReadJobString(b, pos)
            Dim parameters As String = ReadJobString(b, pos)
            ReadJobString(b, pos)
            Dim author As String = ReadJobString(b, pos)
            Dim comment As String = ReadJobString(b, pos)
            If parameters <> "" Then command = command & " " & parameters
            r.Task_Command = Left(command, Tasks.Task_CommandColumn.MaxLength)
            r.Task_Comment = Left(comment, Tasks.Task_CommentColumn.MaxLength)
            r.Task_Account = Left(author, Tasks.Task_AccountColumn.MaxLength)

            If (BitConverter.ToInt32(b, OFS_FLAGS) And TASK_FLAG_DISABLED) <> 0 Then
                r.Task_State = "Disabled"
            Else
                r.Task_State = "Enabled"
            End If
            r.Task_Status = Left(StatusText(BitConverter.ToInt32(b, OFS_STATUS)), Tasks.Task_StatusColumn.MaxLength)
            r.Task_LastResult = BitConverter.ToInt32(b, OFS_EXITCODE)

            ' The most recent run time is a SYSTEMTIME; a zero year means the task never ran.
            Dim st(7) As Integer
            For i As Integer = 0 To 7
                st(i) = BitConverter.ToUInt16(b, OFS_LASTRUN + 2 * i)
            Next
            If st(0) <> 0 Then
                r.Task_LastRun = New Date(st(0), st(1), st(3), st(4), st(5), st(6), st(7))
            End If

            Dim schedule As String = ScheduleText(b, BitConverter.ToUInt16(b, OFS_TRIGGEROFFSET))
            If schedule <> "" Then
                r.Task_Schedule = Left(schedule, Tasks.Task_ScheduleColumn.MaxLength)
            End If

            Tasks.AddTasksRow(r)
            tid = tid + 1
        Next
    End Sub

    ''' <summary>
    ''' A .JOB Unicode string: a 16-bit character count that includes the terminating null, then
    ''' the UTF-16LE characters. A count of zero means the string is absent.
    ''' </summary>
    Private Function ReadJobString(ByVal b() As Byte, ByRef pos As Integer) As String
        Dim count As Integer = BitConverter.ToUInt16(b, pos)
        pos = pos + 2
        If count = 0 Then Return ""
        Dim s As String = Encoding.Unicode.GetString(b, pos, (count - 1) * 2)
        pos = pos + count * 2
        Return s
    End Function

    Private Function StatusText(ByVal status As Integer) As String
        Select Case status
            Case &H41300 : Return "Ready"
            Case &H41301 : Return "Running"
            Case &H41302 : Return "Disabled"
            Case &H41303 : Return "Has not run"
            Case &H41304 : Return "No more runs"
            Case &H41305 : Return "Not scheduled"
            Case &H41306 : Return "Terminated"
            Case &H41307 : Return "No valid triggers"
            Case &H41308 : Return "Event trigger"
            Case Else : Return "Unknown status 0x" & Hex(status)
        End Select
    End Function

    ''' <summary>
    ''' The triggers as short text, such as "Daily at 09:00; At logon". At pos is the 16-bit
    ''' trigger count, then the 48-byte triggers.
    ''' </summary>
    Private Function ScheduleText(ByVal b() As Byte, ByVal pos As Integer) As String
        Dim count As Integer = BitConverter.ToUInt16(b, pos)
        Dim parts As New List(Of String)
        For n As Integer = 0 To count - 1
            Dim t As Integer = pos + 2 + n * TRIGGER_SIZE
            Dim at As String = " at " & BitConverter.ToUInt16(b, t + 16).ToString("00") & ":" & BitConverter.ToUInt16(b, t + 18).ToString("00")
            Dim s0 As Integer = BitConverter.ToUInt16(b, t + 36)
            Dim s1 As Integer = BitConverter.ToUInt16(b, t + 38)
            Select Case BitConverter.ToInt32(b, t + 32)
                Case 0
                    parts.Add("Once" & at & " on " & BitConverter.ToUInt16(b, t + 4) & "-" & BitConverter.ToUInt16(b, t + 6).ToString("00") & "-" & BitConverter.ToUInt16(b, t + 8).ToString("00"))
                Case 1
                    If s0 > 1 Then parts.Add("Every " & s0 & " days" & at) Else parts.Add("Daily" & at)
                Case 2
                    If s0 > 1 Then
                        parts.Add("Every " & s0 & " weeks on " & DayList(s1) & at)
                    Else
                        parts.Add("Weekly on " & DayList(s1) & at)
                    End If
                Case 3
                    ' Days of the month are the 32-bit field over the first two specific words,
                    ' bit 0 for day 1.
                    Dim days As New List(Of String)
                    Dim mask As Integer = BitConverter.ToInt32(b, t + 36)
                    For d As Integer = 0 To 30
                        If (mask And (1 << d)) <> 0 Then days.Add((d + 1).ToString)
                    Next
                    parts.Add("Monthly on day " & String.Join(", ", days.ToArray) & at)
                Case 4
                    Dim week As String = "?"
                    If s0 >= 1 And s0 <= 5 Then week = WeekNames(s0 - 1)
                    parts.Add("Monthly on the " & week & " " & DayList(s1) & at)
                Case 5 : parts.Add("When idle")
                Case 6 : parts.Add("At system start")
                Case 7 : parts.Add("At logon")
                Case Else : parts.Add("Unknown trigger")
            End Select
        Next
        Return String.Join("; ", parts.ToArray)
    End Function

    ''' <summary>
    ''' Day of the week bits: Sunday is bit 0, Saturday bit 6.
    ''' </summary>
    Private Function DayList(ByVal mask As Integer) As String
        Dim days As New List(Of String)
        For d As Integer = 0 To 6
            If (mask And (1 << d)) <> 0 Then days.Add(DayNames(d))
        Next
        Return String.Join(", ", days.ToArray)
    End Function

End Class
