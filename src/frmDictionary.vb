''' <summary>
''' Maintains the 4-letter and 5-letter word lists held in the Pzl_DataSet tables and shows them in
''' two grids. Load fills both tables. Clicking a grid highlights that grid, dims the other and
''' copies the chosen word into txtDelete. Delete and Add choose a table by word length and write
''' each change back through that table's adapter. Add first rejects duplicates with WordExists,
''' then may prepend the word to the open frmPlay lists through AddToCurrentPuzzle.
''' </summary>
Public Class frmDictionary

    Private Sub TblDictionary_4BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate commits any pending control edit and EndEdit pushes the binding source's edit
        ' into the DataTable, so UpdateAll sees every change.
        Me.Validate()
        Me.TblDictionary_4BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Pzl_DataSet)

    End Sub

    ' ******************* Step 1. Fill 4 and 5-letter dictionaries ***************
    Private Sub frmDictionary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables must be loaded before WordExists runs, because it searches the in-memory
        ' tables rather than the database.
        Me.TblDictionary_4TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_4)
        Me.TblDictionary_5TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_5)
    End Sub

    Private Sub TblDictionary_4DataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblDictionary_4DataGridView.Click
        ' The clicked grid gets a blue selection and the other gets white on black, so only the
        ' grid last clicked appears to have a selected row.
        TblDictionary_4DataGridView.DefaultCellStyle.SelectionBackColor = Color.Blue
        TblDictionary_4DataGridView.DefaultCellStyle.SelectionForeColor = Color.White
        'Change other grid color to white
        TblDictionary_5DataGridView.DefaultCellStyle.SelectionBackColor = Color.White
        TblDictionary_5DataGridView.DefaultCellStyle.SelectionForeColor = Color.Black
        ' Column 0 holds the word, which the delete step later uses as the lookup key.
        txtDelete.Text = TblDictionary_4DataGridView.CurrentRow.Cells(0).Value()
    End Sub

    Private Sub TblDictionary_5DataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblDictionary_5DataGridView.CellClick
        'Change other grid color to white
        TblDictionary_4DataGridView.DefaultCellStyle.SelectionBackColor = Color.White
        TblDictionary_4DataGridView.DefaultCellStyle.SelectionForeColor = Color.Black
        TblDictionary_5DataGridView.DefaultCellStyle.SelectionBackColor = Color.Blue
        TblDictionary_5DataGridView.DefaultCellStyle.SelectionForeColor = Color.White
        txtDelete.Text = TblDictionary_5DataGridView.CurrentRow.Cells(0).Value()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Please confirm you want to delete the word '" & txtDelete.Text & "'.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Please Confirm...") = MsgBoxResult.Yes Then
            ' The length picks the table: "ABCD" goes to tblDictionary_4, while a 3-letter or
            ' 6-letter entry falls to Case Else and only reports that the word is absent.
            Select Case txtDelete.TextLength
                Case 4
                    ' FindByWord looks the row up by its Word key in the loaded table.
                    Dim Short_4 As pzl_DataSet.tblDictionary_4Row = Pzl_DataSet.tblDictionary_4.FindByWord(txtDelete.Text)
                    Short_4.Delete()
                    ' Delete only marks the row as deleted, and Update then sends that deletion to
                    ' the database.
                    Me.TblDictionary_4TableAdapter.Update(Pzl_DataSet.tblDictionary_4)
                    stsMessage.Text = "'" & StrConv(txtDelete.Text, VbStrConv.Uppercase) & "' successfully deleted"
                Case 5
                    Dim Long_5 As pzl_DataSet.tblDictionary_5Row = Pzl_DataSet.tblDictionary_5.FindByWord(txtDelete.Text)
                    Long_5.Delete()
                    Me.TblDictionary_5TableAdapter.Update(Pzl_DataSet.tblDictionary_5)
                    stsMessage.Text = "'" & StrConv(txtDelete.Text, VbStrConv.Uppercase) & "' successfully deleted"
                Case Else
                    stsMessage.Text = "'" & StrConv(txtDelete.Text, VbStrConv.Uppercase) & "' does not appear in the dictionary!"
                    Beep()
            End Select
            ' The box is cleared after every confirmed attempt, whether or not a row was removed.
            txtDelete.Text = ""
        End If
    End Sub

    ' Step 1. -> Check that the word is not already in the dictionary
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' A length other than 4 or 5 makes WordExists return False, so such words reach the Case
        ' Else message below.
        If WordExists(txtAdd.TextLength, txtAdd.Text) = False Then
            'Populate Dictionaries with 4 and 5-letter words
            Select Case txtAdd.TextLength
                Case 4
                    Dim Short_4 As pzl_DataSet.tblDictionary_4Row = Pzl_DataSet.tblDictionary_4.NewtblDictionary_4Row
                    ' Words are stored in uppercase whatever case was typed.
                    Short_4.Word = StrConv(txtAdd.Text, VbStrConv.Uppercase)
                    ' Adding the row gives it the Added state, so the Update below inserts it.
                    Pzl_DataSet.tblDictionary_4.Rows.Add(Short_4)
                    Try
                        Me.Validate()
                        Me.TblDictionary_4BindingSource.EndEdit()
                        Me.TblDictionary_4TableAdapter.Update(Pzl_DataSet.tblDictionary_4)
                        stsMessage.Text = "'" & StrConv(txtAdd.Text, VbStrConv.Uppercase) & "' successfully added to the dictionary"
                        'Step 5. Check if they would like to add this word to the Current puzzle.
                        AddToCurrentPuzzle(4)
                        txtAdd.Text = ""
                    Catch ex As Exception
                        ' On failure the text stays in the box so the entry can be retried.
                        stsMessage.Text = "Update failed"
                    End Try
                    ' The table is reloaded from the database and the grid moves to its last row.
                    Me.TblDictionary_4TableAdapter.Fill(Pzl_DataSet.tblDictionary_4)
                    Me.TblDictionary_4BindingSource.MoveLast()
                Case 5
                    Dim Long_5 As pzl_DataSet.tblDictionary_5Row = Pzl_DataSet.tblDictionary_5.NewtblDictionary_5Row
                    Long_5.Word = StrConv(txtAdd.Text, VbStrConv.Uppercase)
                    Pzl_DataSet.tblDictionary_5.Rows.Add(Long_5)
                    Try
                        Me.Validate()
                        Me.TblDictionary_5BindingSource.EndEdit()
                        Me.TblDictionary_5TableAdapter.Update(Pzl_DataSet.tblDictionary_5)
                        stsMessage.Text = "'" & StrConv(txtAdd.Text, VbStrConv.Uppercase) & "' successfully added to the dictionary"
                        'Step 5. Check if they would like to add this word to the Current puzzle.
                        AddToCurrentPuzzle(5)
                        txtAdd.Text = ""
                    Catch ex As Exception
                        stsMessage.Text = "Update failed"
                    End Try
                    Me.TblDictionary_5TableAdapter.Fill(Pzl_DataSet.tblDictionary_5)
                    Me.TblDictionary_5BindingSource.MoveLast()
                Case Else
                    stsMessage.Text = "Your word must be 4 or 5 letters long. Please try again"
                    Beep()
                    Exit Sub
            End Select
        Else
            'Step 2. -> Display message for duplicate word
            stsMessage.Text = "'" & StrConv(txtAdd.Text, VbStrConv.Uppercase) & "' already exists in the dictionary!"
            Beep() : Exit Sub
        End If
    End Sub

    ' Step 3. -> Check if the word already exists in the dictionary table for both 4 and 5-letters
    '                     This function gets called from btnAdd_Click
    Private Function WordExists(ByVal WrdLength As Short, ByVal tmpWord As String) As Object
        ' The length maps to a table name, and any other length returns False straight away.
        Dim CurrTable As String
        Select Case WrdLength
            Case 4 : CurrTable = "tblDictionary_4"
            Case 5 : CurrTable = "tblDictionary_5"
            Case Else : Return False
        End Select

        Dim expression As String
        ' The filter is built from txtAdd.Text with single quotes doubled, so O'ER becomes Word =
        ' 'O''ER' and stays a valid DataTable.Select expression.
        expression = "Word = '" & txtAdd.Text.Replace("'", "''") & "'"
        Dim WordRow() As DataRow
        WordRow = Pzl_DataSet.Tables(CurrTable).Select(expression)
        ' Any matching row, even one, counts as an existing word.
        If WordRow.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes after the toolbar has finished with the click or key.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
    End Sub

    Private Function AddToCurrentPuzzle(ByVal WrdType As Short)
        ' The prompt appears only while frmPlay's lbl1 is visible; otherwise nothing changes.
        If frmPlay.lbl1.Visible = True Then
            If MsgBox("Would you also like to add this word to your current puzzle?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Select Case WrdType
                    ' The lowercase word goes in front with a comma separator: adding "WORD" to
                    ' "abcd, efgh" gives "word, abcd, efgh".
                    Case 4 : frmPlay.txtAvailableFour.Text = StrConv(txtAdd.Text, VbStrConv.Lowercase) & ", " & frmPlay.txtAvailableFour.Text
                    Case 5 : frmPlay.txtAvailableFive.Text = StrConv(txtAdd.Text, VbStrConv.Lowercase) & ", " & frmPlay.txtAvailableFive.Text
                End Select
            End If
        End If
        ' The result is always True, and neither call site uses it.
        Return True
    End Function

End Class
