Imports System.Text

' Snoop.GetTasks over job files written in the .JOB layout of MS-TSCH section 2.4.
Public Class ScheduledTasksTests

    ' GetTaskInfo gets the machine name, and only this computer's own name keeps the path local.
    Private Shared ReadOnly LocalID As String = Environment.MachineName & "/w" & MAC

    ''' <summary>
    ''' Gives the repository a Win32_ComputerSystem carrying this machine's own name, so the task
    ''' rows are keyed under LocalID.
    ''' </summary>
    Private Shared Function NewLocalSnoop(ByRef ds As SOSOSDataSet) As Snoop
        UseRepository(<Win32_ComputerSystem><Name><%= Environment.MachineName %></Name></Win32_ComputerSystem>)
        Return NewSnoop(ds)
    End Function

    ' A 16-bit count of characters with the terminating null, then the UTF-16LE characters.
    Private Shared Sub JobString(w As BinaryWriter, s As String)
        ' A null string is written as a bare count of 0 with no characters; this is how Cleanup
        ' gets no parameters and a Command of the application alone.
        If s Is Nothing Then
            w.Write(CUShort(0))
        Else
            ' Example: "/full" is written as a count of 6, then 12 bytes, because each of its five
            ' characters and the null take two bytes.
            w.Write(CUShort(s.Length + 1))
            w.Write(Encoding.Unicode.GetBytes(s & vbNullChar))
        End If
    End Sub

    ' A 48-byte trigger: begin 2024-01-05, start hh:mm, type and its three specific words.
    Private Shared Function Trigger(type As Integer, hh As Integer, mm As Integer, s0 As Integer, s1 As Integer, s2 As Integer) As Integer()
        ' Only the six numbers are kept here; Job lays them out as the 48-byte record when it
        ' writes the triggers.
        Return {type, hh, mm, s0, s1, s2}
    End Function

    Private Shared Function Job(app As String, params As String, author As String, comment As String, status As Integer,
                                flags As Integer, exitCode As Integer, lastRun As Integer(), ParamArray triggers As Integer()()) As Byte()
        ' The variable part is built in its own stream first, because the trigger offset in the
        ' fixed header depends on its length.
        Dim var As New MemoryStream
        Dim v As New BinaryWriter(var)
        v.Write(CUShort(0))                     ' running instance count
        JobString(v, app)
        JobString(v, params)
        JobString(v, "C:\Work")                 ' working directory
        JobString(v, author)
        JobString(v, comment)
        v.Write(CUShort(0))                     ' user data size
        v.Write(CUShort(8)) : v.Write(0L)       ' reserved data: TASKRESERVED1
        ' The fixed part is 68 bytes: 4 for the versions, 16 for the GUID, 12 for the offsets and
        ' retry and idle words, 20 for priority through flags, and 16 for the SYSTEMTIME. So the
        ' trigger count sits at 68 plus everything written so far.
        Dim triggerOffset As Integer = 68 + CInt(var.Length)
        v.Write(CUShort(triggers.Length))
        For Each t In triggers
            ' These are ten words: size 48, a reserved word, the begin year, month and day
            ' (2024-01-05), a zero end date, then the start hour and minute. The Once trigger
            ' prints this begin date.
            For Each word In {48, 0, 2024, 1, 5, 0, 0, 0, t(1), t(2)}
                v.Write(CUShort(word))
            Next
            ' Each Integer writes four bytes, so the record is 36 bytes here; the three
            ' type-specific words and three zero words bring it to 48.
            v.Write(0) : v.Write(0) : v.Write(0) : v.Write(t(0))     ' duration, interval, flags, type
            For Each word In {t(3), t(4), t(5), 0, 0, 0}
                v.Write(CUShort(word))
            Next
        Next

        Dim all As New MemoryStream
        Dim w As New BinaryWriter(all)
        w.Write(CUShort(&H501)) : w.Write(CUShort(1))              ' product and file version
        w.Write(Guid.NewGuid.ToByteArray)
        ' 70 is 68 plus the two-byte running instance count that comes before the application
        ' name.
        w.Write(CUShort(70)) : w.Write(CUShort(triggerOffset))      ' app name and trigger offsets
        w.Write(CUShort(0)) : w.Write(CUShort(0)) : w.Write(CUShort(10)) : w.Write(CUShort(10))
        w.Write(&H20) : w.Write(259200000)                          ' priority, max run time
        w.Write(exitCode) : w.Write(status) : w.Write(flags)
        ' Read as year, month, day of week, day, hour, minute, second and milliseconds, {2024, 3,
        ' 2, 12, 9, 0, 5, 0} becomes 2024-03-12 09:00:05. All zeros leaves LastRun null.
        For Each word In lastRun                                    ' SYSTEMTIME of the last run
            w.Write(CUShort(word))
        Next
        w.Write(var.ToArray)
        Return all.ToArray
    End Function

    <Fact>
    Public Sub JobFilesGiveOneRowEach()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewLocalSnoop(ds)
        ' Backup has status &H41300 and flags 0, and comes out Ready and Enabled. Its second
        ' trigger has interval 2 and day mask &H22, which prints as every 2 weeks on Mon and Fri.
        WriteFile("Windows\Tasks\Backup.job", Job("C:\Tools\backup.exe", "/full", "CORP\alice", "Nightly", &H41300, 0, 0,
            {2024, 3, 2, 12, 9, 0, 5, 0}, Trigger(1, 9, 0, 1, 0, 0), Trigger(2, 18, 30, 2, &H22, 0)))
        ' Cleanup's flag &H4 gives Disabled, &H41303 gives Has not run, and its 150-character
        ' comment is cut to 100. Its monthly-date mask &H4001 sets days 1 and 15, and the by-week
        ' trigger reads week 5 as "last" and &H41 as Sun and Sat. Types 0, 7, 6 and 5 print as
        ' Once, At logon, At system start and When idle.
        WriteFile("Windows\Tasks\Cleanup.job", Job("C:\clean.exe", Nothing, "bob", New String("c"c, 150), &H41303, &H4, -5,
            {0, 0, 0, 0, 0, 0, 0, 0}, Trigger(3, 7, 5, &H4001, 0, &HFFF), Trigger(4, 23, 59, 5, &H41, &HFFF), Trigger(0, 6, 0, 0, 0, 0),
            Trigger(7, 0, 0, 0, 0, 0), Trigger(6, 0, 0, 0, 0, 0), Trigger(5, 0, 0, 0, 0, 0)))

        s.GetTasks()

        Assert.Equal(2, ds.Tasks.Count)
        ' The second key is the task's number: 0 for Backup and 1 for Cleanup.
        Dim a As SOSOSDataSet.TasksRow = ds.Tasks.FindByID_TasksTask_ID(LocalID, 0)
        Assert.Equal("Backup", a.Task_JobName)
        ' Command joins the application and its parameters with one space.
        Assert.Equal("C:\Tools\backup.exe /full", a.Task_Command)
        Assert.Equal("Nightly", a.Task_Comment)
        Assert.Equal("CORP\alice", a.Task_Account)
        Assert.Equal("Enabled", a.Task_State)
        Assert.Equal("Ready", a.Task_Status)
        Assert.Equal(New Date(2024, 3, 12, 9, 0, 5), a.Task_LastRun)
        Assert.Equal(0, a.Task_LastResult)
        Assert.Equal("Daily at 09:00; Every 2 weeks on Mon, Fri at 18:30", a.Task_Schedule)

        Dim b As SOSOSDataSet.TasksRow = ds.Tasks.FindByID_TasksTask_ID(LocalID, 1)
        Assert.Equal("Cleanup", b.Task_JobName)
        Assert.Equal("C:\clean.exe", b.Task_Command)
        Assert.Equal(New String("c"c, 100), b.Task_Comment)
        Assert.Equal("Disabled", b.Task_State)
        Assert.Equal("Has not run", b.Task_Status)
        Assert.True(b.IsTask_LastRunNull)
        Assert.Equal(-5, b.Task_LastResult)
        Assert.Equal("Monthly on day 1, 15 at 07:05; Monthly on the last Sun, Sat at 23:59; Once at 06:00 on 2024-01-05; " &
                     "At logon; At system start; When idle", b.Task_Schedule)
    End Sub

    <Fact>
    Public Sub FileThatIsNotAJobEndsInErrorRow()
        Dim ds As SOSOSDataSet = Nothing
        Dim s As Snoop = NewLocalSnoop(ds)
        ' Plain text in place of a job ends in a single row with Task_ID -1, whose name is the
        ' file name followed by the phrase asserted below.
        WriteFile("Windows\Tasks\Notes.job", Encoding.ASCII.GetBytes("not a job file at all"))

        s.GetTasks()

        Assert.Equal(1, ds.Tasks.Count)
        Dim r As SOSOSDataSet.TasksRow = ds.Tasks(0)
        Assert.Equal(-1, r.Task_ID)
        Assert.Equal("Notes.job is not a job file", r.Task_JobName)
    End Sub
End Class
