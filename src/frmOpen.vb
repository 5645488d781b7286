''' <summary>
''' Lets the player pick a saved puzzle from a list, see how many words of each length have been
''' found, and then open it on frmPlay, clear its found words, or delete it. The list grid's current
''' row drives everything. Clicks and arrow keys filter the tblPuzzles grid to that row's PuzzleID
''' and refresh the found-count labels, while the open, clear and delete actions each read the same
''' row. Changes go through the typed dataset and its table adapter back to the database. After a
''' delete the list query is refilled so the grid matches the stored data.
''' </summary>
Public Class frmOpen
    Private Sub frmOpen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ''update data grids
        Me.TblPuzzlesTableAdapter.Fill(Me.Pzl_DataSet.tblPuzzles)
        Me.QryPuzzleNamesTableAdapter.Fill(Me.Pzl_DataSet.qryPuzzleNames)
        UpdateFoundList()
    End Sub

    Private Sub QryPuzzleNamesDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QryPuzzleNamesDataGridView.Click, QryPuzzleNamesDataGridView.KeyUp
        ''Display data in tblPuzzles data grid
        ' KeyUp: the arrow keys choose a puzzle as a click does.
        Dim MyFilter As String
        ' With no puzzles left the list has no current row.
        If QryPuzzleNamesDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Cell 0 holds the PuzzleID; for ID 7 the filter becomes "PuzzleID = 7", leaving only that
        ' puzzle's row in the lower grid.
        MyFilter = "PuzzleID = " & QryPuzzleNamesDataGridView.CurrentRow.Cells(0).Value
        TblPuzzlesBindingSource.Filter = MyFilter
        TblPuzzlesDataGridView.DataSource = TblPuzzlesBindingSource

        ''Update found words list
        UpdateFoundList()
    End Sub
    ''' <summary>
    ''' Returns False when no puzzle is selected and True after the labels are set; the shown
    ''' callers ignore the value.
    ''' </summary>
    Private Function UpdateFoundList()
        ''Count available words and found words
        Dim myTotalFourLtrCount As Int16
        Dim myTotalFiveLtrCount As Int16
        Dim myFourLtrCount As Int16
        Dim myFiveLtrCount As Int16
        If QryPuzzleNamesDataGridView.CurrentRow Is Nothing Then Return False
        ' Cells 15 and 16 give the totals shown after "of" in each label.
        myTotalFourLtrCount = QryPuzzleNamesDataGridView.CurrentRow.Cells(15).Value
        myTotalFiveLtrCount = QryPuzzleNamesDataGridView.CurrentRow.Cells(16).Value

        ' The empty check is needed because Split on an empty string still returns one element,
        ' which would count as one word; "cat,dog,hen" gives UBound 2, so 3.
        If TextBox1.Text <> "" Then
            myFourLtrCount = UBound(Split(TextBox1.Text, ",")) + 1
        Else : myFourLtrCount = 0
        End If

        If TextBox2.Text <> "" Then
            myFiveLtrCount = UBound(Split(TextBox2.Text, ",")) + 1
        Else
            myFiveLtrCount = 0
        End If

        lblFourCount.Text = myFourLtrCount & " of " & myTotalFourLtrCount & " found"
        lblFiveCount.Text = myFiveLtrCount & " of " & myTotalFiveLtrCount & " found"
        UpdateFoundList = True

    End Function
    Private Function OpenPuzzle()
        ''Display puzzle on play screen
        If QryPuzzleNamesDataGridView.CurrentRow Is Nothing Then Return False
        OpenPuzzle = True
        frmPlay.TblPuzzlesTableAdapter.Fill(frmPlay.Pzl_DataSet.tblPuzzles)
        frmPlay.TblPuzzlesBindingSource.Filter = "PuzzleID=" & QryPuzzleNamesDataGridView.CurrentRow.Cells(0).Value
        frmPlay.TblPuzzlesBindingSource.MoveFirst()
        Dim ctrlTextBox As Control
        Dim lblCntr As Integer
        Dim FourFound As Short
        Dim FiveFound As Short

        ' Same counting as UpdateFoundList in another order: UBound first, then one added only for
        ' a non-empty list, so "" gives 0 and "cat,dog" gives 2.
        FourFound = UBound(Split(QryPuzzleNamesDataGridView.CurrentRow.Cells(17).Value, ","))
        FiveFound = UBound(Split(QryPuzzleNamesDataGridView.CurrentRow.Cells(18).Value, ","))

        If QryPuzzleNamesDataGridView.CurrentRow.Cells(17).Value <> "" Then FourFound = FourFound + 1
        If QryPuzzleNamesDataGridView.CurrentRow.Cells(18).Value <> "" Then FiveFound = FiveFound + 1

        frmPlay.lblFourCount.Text = (FourFound) & " of " & QryPuzzleNamesDataGridView.CurrentRow.Cells(15).Value & " found"
        frmPlay.lblFiveCount.Text = (FiveFound) & " of " & QryPuzzleNamesDataGridView.CurrentRow.Cells(16).Value & " found"
        frmPlay.btnSubmitWord.Enabled = True
        frmPlay.txtWIP.Enabled = True
        ' Every read of this form's grid comes before Close; the steps after it touch only
        ' frmPlay.
        Me.Close()

        ' frmPlay must have controls named lbl1 to lbl13 in its own Controls collection, or the
        ' lookup returns Nothing.
        For lblCntr = 1 To 13
            ctrlTextBox = frmPlay.Controls("lbl" & lblCntr)
            ctrlTextBox.Visible = True
        Next lblCntr

        frmPlay.lstFour.Visible = True
        frmPlay.lstFive.Visible = True
        frmPlay.PictureBox1.Visible = True
        frmPlay.btnCheat.Enabled = True
        frmPlay.btnHint.Enabled = True
        frmPlay.btnPrint.Visible = True
        frmPlay.Label1.Visible = True
        frmPlay.picLogo.Visible = False
        frmPlay.txtWIP.Visible = True
        frmPlay.btnSubmitWord.Visible = True
        frmPlay.txtWIP.Text = ""
        frmPlay.txtWIP.Focus()

    End Function
    Private Sub QryPuzzleNamesDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles QryPuzzleNamesDataGridView.DoubleClick
        ' Opening closes this form, so it waits until the grid has finished with the double-click.
        Me.BeginInvoke(New MethodInvoker(Sub() OpenPuzzle()))
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' Opening closes this form, so it waits until the toolbar has finished with the click or key.
        Me.BeginInvoke(New MethodInvoker(Sub() OpenPuzzle()))
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Dim myRow As pzl_DataSet.tblPuzzlesRow
        If QryPuzzleNamesDataGridView.CurrentRow Is Nothing Then Exit Sub
        ''Clear the selected puzzle's found words
        myRow = Me.Pzl_DataSet.tblPuzzles.FindByPuzzleID(QryPuzzleNamesDataGridView.CurrentRow.Cells(0).Value)
        ' Clearing the dataset row is what gets saved; the grid cells below are set too so both
        ' grids show the change at once.
        myRow.FourFound = ""
        myRow.FiveFound = ""
        ''Update grid view to clear include found words
        TblPuzzlesDataGridView.CurrentRow.Cells(1).Value = ""
        TblPuzzlesDataGridView.CurrentRow.Cells(2).Value = ""
        QryPuzzleNamesDataGridView.CurrentRow.Cells(17).Value = ""
        QryPuzzleNamesDataGridView.CurrentRow.Cells(18).Value = ""
        Me.Validate()
        ''Save to db
        Me.TblPuzzlesBindingSource.EndEdit()
        ' EndEdit commits pending grid edits to the row so Update writes them to the database.
        Me.TblPuzzlesTableAdapter.Update(Me.Pzl_DataSet.tblPuzzles)
        lblFourCount.Text = "0 of " & QryPuzzleNamesDataGridView.CurrentRow.Cells(15).Value & " found"
        lblFiveCount.Text = "0 of " & QryPuzzleNamesDataGridView.CurrentRow.Cells(16).Value & " found"
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim myRow As pzl_DataSet.tblPuzzlesRow
        Dim myDelete As MsgBoxResult
        If QryPuzzleNamesDataGridView.CurrentRow Is Nothing Then Exit Sub

        myDelete = MsgBox("Are you sure you want to delete this puzzle?" _
               & vbCr & vbCr _
               & "You will not be able to undo this operation.", _
               MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, _
               "Please Confirm")

        If myDelete = vbYes Then
            myRow = Me.Pzl_DataSet.tblPuzzles.FindByPuzzleID(QryPuzzleNamesDataGridView.CurrentRow.Cells(0).Value)
            ' Delete only marks the row; the Update call sends the deletion to the database.
            myRow.Delete()
            Me.TblPuzzlesTableAdapter.Update(Me.Pzl_DataSet.tblPuzzles)
            RestartfrmOpen()
        End If


    End Sub

    Private Sub RestartfrmOpen()
        ''Show the list again as the database now holds it
        Me.QryPuzzleNamesTableAdapter.Fill(Me.Pzl_DataSet.qryPuzzleNames)
        UpdateFoundList()
    End Sub
End Class
