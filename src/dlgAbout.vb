Public Class dlgAbout
    Public p As New Process

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens Internet Explorer, or the default browser where it is missing; keep this URL
        ' matching LinkLabel1.Text.
        Try
            p = System.Diagnostics.Process.Start("IExplore.exe", "http://www.calbevex.example")
        Catch ex As System.ComponentModel.Win32Exception
            p = System.Diagnostics.Process.Start("http://www.calbevex.example")
        End Try
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The form has no border or title bar, so this button closes it.
        Me.Close()
    End Sub
End Class
