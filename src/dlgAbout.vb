Public Class dlgAbout
    Public p As New Process

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens Internet Explorer, not the default browser; keep this URL matching
        ' LinkLabel1.Text.
        p = System.Diagnostics.Process.Start("IExplore.exe", "http://www.calbevex.example")
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The form has no border or title bar, so this button closes it.
        Me.Close()
    End Sub
End Class
