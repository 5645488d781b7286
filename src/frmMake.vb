''' <summary>
''' Builds a new puzzle from the thirteen typed letters and stores it. A click on Create first
''' checks every box, then fills both dictionary tables. WordList then picks from each table the
''' words those letters can spell. Finally one tblPuzzles row holding the letters, both word lists
''' and their counts is added and saved through the table adapter.
''' </summary>
Public Class frmMake

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Dim letters As String = ""
        Dim lblCntr As Integer
        Dim ctrlTextBox As Control
        Dim fourWords As String
        Dim fiveWords As String

        'every box must hold one letter
        For lblCntr = 1 To 13
            ' The boxes must be named txt1 to txt13 for this lookup to find them.
            ctrlTextBox = Me.Controls("txt" & lblCntr)
            If ctrlTextBox.Text.Length <> 1 OrElse Not Char.IsLetter(ctrlTextBox.Text, 0) Then
                stsMessage.Text = "Please enter a letter in box " & lblCntr & "!"
                stsMessage.ForeColor = Drawing.Color.DarkRed
                Beep()
                ' Leaving here means no dictionary is read and nothing is saved until all thirteen
                ' boxes pass.
                Exit Sub
            End If
            letters = letters & StrConv(ctrlTextBox.Text, VbStrConv.Uppercase)
        Next lblCntr

        'work out the puzzle's words from the dictionaries
        Me.TblDictionary_4TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_4)
        Me.TblDictionary_5TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_5)
        fourWords = WordList(Me.Pzl_DataSet.tblDictionary_4, letters)
        fiveWords = WordList(Me.Pzl_DataSet.tblDictionary_5, letters)

        'save the new puzzle
        Me.Pzl_DataSet.tblPuzzles.AddtblPuzzlesRow(Mid(letters, 1, 1), Mid(letters, 2, 1), Mid(letters, 3, 1), Mid(letters, 4, 1), Mid(letters, 5, 1), _
            Mid(letters, 6, 1), Mid(letters, 7, 1), Mid(letters, 8, 1), Mid(letters, 9, 1), Mid(letters, 10, 1), Mid(letters, 11, 1), Mid(letters, 12, 1), _
            Mid(letters, 13, 1), fourWords, fiveWords, UBound(Split(fourWords, ",")), UBound(Split(fiveWords, ",")), "", "")
        Try
            Me.TblPuzzlesTableAdapter.Update(Me.Pzl_DataSet.tblPuzzles)
            ' Each word list ends with ", ", so splitting on commas gives one more piece than
            ' there are words: "bake, cake, " splits into three pieces and UBound gives 2, the
            ' word count that is also stored in the row.
            stsMessage.Text = "Puzzle created: " & UBound(Split(fourWords, ",")) & " 4-letter and " & UBound(Split(fiveWords, ",")) & " 5-letter words"
            stsMessage.ForeColor = Drawing.Color.Black
        Catch ex As Exception
            stsMessage.Text = "Update failed"
        End Try
    End Sub

    ''' <summary>
    ''' The dictionary words that the letters make, each letter used at most once, in lower case
    ''' and each followed by ", ", e.g. "bake, cake, ".
    ''' </summary>
    Private Function WordList(ByVal dictionary As DataTable, ByVal letters As String) As String
        Dim dictRow As DataRow
        Dim unused As String
        Dim pos As Integer
        Dim ltr As Char
        WordList = ""
        ' Select("", "Word") returns every row sorted by Word, so the list comes out in
        ' alphabetical order.
        For Each dictRow In dictionary.Select("", "Word")
            ' Each word starts again from the full set of letters.
            unused = letters
            For Each ltr In CStr(dictRow("Word"))
                ' The match ignores case, and removing the matched letter stops it being used
                ' twice: with one A among the letters, DATA fails at its second A and is left out.
                pos = InStr(unused, ltr, CompareMethod.Text)
                If pos = 0 Then Exit For
                unused = unused.Remove(pos - 1, 1)
            Next
            ' After a full pass pos still holds the last letter's position, so a word whose
            ' letters all matched is added.
            If pos > 0 Then WordList = WordList & StrConv(dictRow("Word"), VbStrConv.Lowercase) & ", "
        Next
    End Function
End Class
