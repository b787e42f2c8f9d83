''' <summary>
''' Edits My.Settings values directly in a .config file through ConfigXML, starting with the
''' application's own file, or one picked with Open. The list holds every property with an
''' application or user scope attribute, and Sections remembers which part of the file each one
''' belongs to. Typed values wait in Changed, which takes precedence over the file when a setting is
''' shown, until Save writes them all and clears it. ConnectionString is decrypted for display and
''' encrypted again on save.
''' </summary>
Public Class fmSettings
    Private cx As ConfigXML
    ' The section of each setting, from the scope attribute of its My.Settings property.
    Private Sections As New Dictionary(Of String, ConfigXML.Section)
    ' Values typed since the last save, by setting name.
    Private Changed As New Dictionary(Of String, String)
    ''' <summary>
    ''' True while ShowValue fills tbValue, so that TextChanged does not record the shown value as
    ''' an edit.
    ''' </summary>
    Private Showing As Boolean

    Private Sub fmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each p As Reflection.PropertyInfo In My.Settings.GetType.GetProperties
            If p.IsDefined(GetType(Configuration.ApplicationScopedSettingAttribute), False) Then
                Sections.Add(p.Name, ConfigXML.Section.Application)
            ElseIf p.IsDefined(GetType(Configuration.UserScopedSettingAttribute), False) Then
                Sections.Add(p.Name, ConfigXML.Section.User)
            Else
                ' Properties without a scope attribute are left out, so every listed name has an
                ' entry in Sections.
                Continue For
            End If
            lbSettings.Items.Add(p.Name)
        Next
        Try
            cx = New ConfigXML()
        Catch ex As Exception
            ' cx then stays Nothing, so ShowValue shows nothing from a file and Save does nothing
            ' until another file opens.
            lbStatus.Text = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Reads another .config file. A file of another assembly, or a missing one, is refused with
    ''' its message and the editor keeps the file it had.
    ''' </summary>
    Friend Sub OpenConfig(ByVal ConfigPath As String)
        Try
            cx = New ConfigXML(ConfigPath, Reflection.Assembly.GetExecutingAssembly.GetName.Name)
        Catch ex As IO.FileNotFoundException
            lbStatus.Text = "Can't find " & ConfigPath
            Exit Sub
        Catch ex As Exception
            lbStatus.Text = ex.Message
            Exit Sub
        End Try
        ' Pending edits are dropped only once the new file has opened; a refused file keeps them.
        Changed.Clear()
        lbStatus.Text = ConfigPath
        ShowValue()
    End Sub

    Private Sub ShowValue()
        Dim name As String = CStr(lbSettings.SelectedItem)
        Dim value As String = Nothing

        If IsNothing(name) Then Exit Sub
        If Changed.ContainsKey(name) Then
            value = Changed(name)
        ElseIf Not IsNothing(cx) Then
            value = cx.GetValue(Sections(name), name)
            ' Kept encrypted in the file.
            If name = "ConnectionString" AndAlso Not IsNothing(value) Then value = New Crypt().Decrypt(value)
        End If
        Showing = True
        tbValue.Text = value
        Showing = False
    End Sub

    Private Sub lbSettings_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbSettings.SelectedIndexChanged
        ShowValue()
    End Sub

    Private Sub tbValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbValue.TextChanged
        If Showing OrElse IsNothing(lbSettings.SelectedItem) Then Exit Sub
        ' Each keystroke overwrites the entry, so the last text wins, and a setting counts as
        ' changed even when it is typed back to its old value.
        Changed(CStr(lbSettings.SelectedItem)) = tbValue.Text
    End Sub

    Private Sub btOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOpen.Click
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then OpenConfig(OpenFileDialog1.FileName)
    End Sub

    Private Sub btSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSave.Click
        Dim value As String

        If IsNothing(cx) Then Exit Sub
        Try
            For Each kv As KeyValuePair(Of String, String) In Changed
                ' ConfigXML splits a string list at CR, and Mono's TextBox ends typed lines with LF.
                value = kv.Value.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
                If kv.Key = "ConnectionString" Then value = New Crypt().Encrypt(value)
                cx.SetValue(Sections(kv.Key), kv.Key, value)
            Next
            cx.SaveSettings()
            ' Changed is cleared only after the file is saved; if any step throws, the edits stay
            ' for another try.
            Changed.Clear()
            lbStatus.Text = "Saved."
        Catch ex As Exception
            lbStatus.Text = ex.Message
        End Try
    End Sub
End Class
