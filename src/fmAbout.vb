''' <summary>
''' Dialog that fills two labels with the running assembly's version and target runtime on load,
''' opens the default mail client or browser from its two links, and closes on OK.
''' </summary>
Public Class fmAbout


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        System.Diagnostics.Process.Start("mailto:jordan.miller@mail.example")

    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' &= appends to the label's existing text, so any prefix set in the designer is kept.
        lbVersion.Text &= Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString
        ' ImageRuntimeVersion is the runtime the assembly was built against, not necessarily the
        ' one running it.
        lbFramework.Text &= Reflection.Assembly.GetExecutingAssembly().ImageRuntimeVersion
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Process.Start hands the URL to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://www.downloads.example/ftp/SOSOS")

    End Sub
End Class
