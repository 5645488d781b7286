Public Class frmHelp

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The topic list and the text box are bound to tblHelp, so choosing a topic shows its text.
        Me.TblHelpTableAdapter.Fill(Me.Pzl_DataSet.tblHelp)
    End Sub
End Class
