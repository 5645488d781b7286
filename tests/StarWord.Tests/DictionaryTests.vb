''' <summary>
''' Drives the dictionary form from the play screen and reads pzl.db back to check adding, refusing
''' and deleting words, and the hint and cheat forms of an open puzzle. Add types a word, presses
''' Add and returns the status line. Message boxes are answered by timers set up before the click
''' that raises them.
''' </summary>
Public Class DictionaryTests

    Private Shared Function Add(ByVal word As String) As String
        Dim dictionary As frmDictionary = MyProject.Forms.frmDictionary
        dictionary.txtAdd.Text = word
        dictionary.btnAdd.PerformClick()
        Return dictionary.stsMessage.Text
    End Function

    <Fact>
    Public Sub AddedWordsAreStoredAndOfferedToTheOpenPuzzle()
        Dim play As frmPlay = OpenPuzzle(0)
        play.btnDict.PerformClick()
        ' Armed before the click, so the question raised while adding is answered Yes; its timer
        ' has stopped by the time Add returns.
        Dim offer As Timer = AnswerMsgBox("Yes")
        Assert.Equal("'QUIZ' successfully added to the dictionary", Add("quiz"))
        Assert.False(offer.Enabled)
        ' No this time, so ZEBRA reaches the dictionary but not the open puzzle's five-letter
        ' list.
        AnswerMsgBox("No")
        Assert.Equal("'ZEBRA' successfully added to the dictionary", Add("Zebra"))
        Assert.Equal(1L, Query("SELECT COUNT(*) FROM tblDictionary_4 WHERE Word = 'QUIZ'"))
        Assert.Equal(1L, Query("SELECT COUNT(*) FROM tblDictionary_5 WHERE Word = 'ZEBRA'"))
        Assert.StartsWith("quiz, ", play.txtAvailableFour.Text)
        Assert.DoesNotContain("zebra", play.txtAvailableFive.Text)
        play.txtWIP.Text = "quiz"
        play.btnSubmitWord.PerformClick()
        Assert.Equal("Word Found!", play.stsMessage.Text)
        ' Answering Yes also saved the word into the puzzle's stored word list.
        Assert.StartsWith("quiz, ", CStr(Query("SELECT FourLtrWords FROM tblPuzzles WHERE PuzzleID = 1")))
    End Sub

    <Fact>
    Public Sub WrongLengthAndDuplicateAreRefused()
        StartGame().btnDict.PerformClick()
        Assert.Equal("Your word must be 4 or 5 letters long. Please try again", Add("cat"))
        Assert.Equal("'BAKE' already exists in the dictionary!", Add("bake"))
        Assert.Equal("'CABIN' already exists in the dictionary!", Add("CABIN"))
        ' The refused words leave the seed's counts of 496 and 520 words unchanged.
        Assert.Equal(496L, Query("SELECT COUNT(*) FROM tblDictionary_4"))
        Assert.Equal(520L, Query("SELECT COUNT(*) FROM tblDictionary_5"))
    End Sub

    <Fact>
    Public Sub PickedWordIsDeleted()
        StartGame().btnDict.PerformClick()
        Dim dictionary As frmDictionary = MyProject.Forms.frmDictionary
        Dim grid As DataGridView = dictionary.TblDictionary_5DataGridView
        grid.CurrentCell = grid.Rows(3).Cells(0)
        Dim word As String = CStr(grid.CurrentCell.Value)
        ' OnCellClick is protected, so reflection raises the click that copies the word into the
        ' delete box.
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, 3)})
        Assert.Equal(word, dictionary.txtDelete.Text)
        AnswerMsgBox("Yes")
        dictionary.btnDelete.PerformClick()
        Assert.Equal("'" & word & "' successfully deleted", dictionary.stsMessage.Text)
        ' The word is passed as @p0 rather than pasted into the SQL.
        Assert.Equal(0L, Query("SELECT COUNT(*) FROM tblDictionary_5 WHERE Word = @p0", word))
    End Sub

    <Fact>
    Public Sub HintShowsFirstLettersOfUnfoundWords()
        Dim play As frmPlay = OpenPuzzle(0)
        play.txtWIP.Text = "able"
        play.btnSubmitWord.PerformClick()
        play.btnHint.PerformClick()
        Dim hint As frmHint = MyProject.Forms.frmHint
        Dim lines() As String = Split(hint.txtFourHints.Text, vbNewLine)
        Assert.Equal("A___", lines(0))
        ' Puzzle 1 has 113 four-letter words; with ABLE found, 112 hints remain, each one capital
        ' letter and three blanks.
        Assert.Equal(112, lines.Count(Function(l) l Like "[A-Z]___"))
        Assert.Equal(112, lines.Length)
        Assert.Equal("T____", Split(hint.txtFiveHints.Text, vbNewLine).Last())
        ' One press gives the first hint of both lists a second letter.
        hint.btnAddFour.PerformClick()
        Assert.Equal("AL__", Split(hint.txtFourHints.Text, vbNewLine)(0))
        Assert.Equal("AC___", Split(hint.txtFiveHints.Text, vbNewLine)(0))
    End Sub

    <Fact>
    Public Sub CheatShowsAllTheWords()
        OpenPuzzle(1).btnCheat.PerformClick()
        ' The cheat lists show the stored word lists exactly.
        Assert.Equal(Query("SELECT FourLtrWords FROM tblPuzzles WHERE PuzzleID = 2"), MyProject.Forms.frmCheat.lstFour.Text)
        Assert.Equal(Query("SELECT FiveLtrWords FROM tblPuzzles WHERE PuzzleID = 2"), MyProject.Forms.frmCheat.lstFive.Text)
    End Sub
End Class
