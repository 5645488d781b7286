Public Class frmPrint

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        'send the page to the default printer
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Draws the page from the controls' texts: each letter where its label stands, then the two
    ''' word counts.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is Label Or ctrl Is TextBox1 Or ctrl Is TextBox2 Then
                e.Graphics.DrawString(ctrl.Text, ctrl.Font, Brushes.Black, e.MarginBounds.Left + ctrl.Left, e.MarginBounds.Top + ctrl.Top)
            End If
        Next
    End Sub
End Class
