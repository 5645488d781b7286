''' <summary>
''' Plays the seed puzzles through frmPlay and frmOpen: opening by double-click, submitting words by
''' clicks, Enter and the Submit button, clearing progress and deleting puzzles. Each test checks
''' the screen and then pzl.db. Protected handlers such as OnClick, OnKeyPress and OnDoubleClick are
''' called by reflection, since a test has no public way to raise them.
''' </summary>
Public Class PlayTests

    Private Shared Sub Submit(ByVal play As frmPlay, ByVal word As String)
        play.txtWIP.Text = word
        play.btnSubmitWord.PerformClick()
    End Sub

    Private Shared Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub DoubleClickedPuzzleIsPutOnThePlayScreen()
        Dim play As frmPlay = StartGame()
        play.btnOpen.PerformClick()
        SelectPuzzle(1)
        ' Double-clicking the selected row opens the puzzle without the Open button.
        GetType(DataGridView).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(MyProject.Forms.frmOpen.QryPuzzleNamesDataGridView, {EventArgs.Empty})
        ' Waits, up to WaitFor's ten seconds, for the last letter circle to show.
        WaitFor(Function() play.lbl13.Visible)
        Assert.Equal("GARDENPLUMTIS", String.Concat(Enumerable.Range(1, 13).Select(Function(i) play.Controls("lbl" & i).Text)))
        Assert.True(play.lbl13.Visible)
        ' Mono draws no text in a label that scaling has made lower than its font
        Assert.Equal(31, play.lbl1.Height)
        Assert.Equal(18, play.lblFourCount.Height)
        Assert.Equal("0 of 105 found", play.lblFourCount.Text)
        Assert.Equal("0 of 76 found", play.lblFiveCount.Text)
        Assert.True(play.btnPrint.Visible AndAlso play.btnHint.Enabled AndAlso play.btnCheat.Enabled)
    End Sub

    <Fact>
    Public Sub SubmittedWordsAreJudgedAndSaved()
        Dim play As frmPlay = OpenPuzzle(0)
        ' C O A T by clicking the circles, then Submit
        For Each circle As Label In {play.lbl5, play.lbl9, play.lbl2, play.lbl7}
            Click(circle)
        Next
        play.btnSubmitWord.PerformClick()
        Assert.Equal("Word Found!", play.stsMessage.Text)
        ' typed, then Enter
        play.txtWIP.Text = "bake"
        ' Char 13 is Enter, which submits the typed word just as the button does.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(play.txtWIP, {New KeyPressEventArgs(ChrW(13))})
        Submit(play, "cabin")
        ' The found list reads bake before coat, although coat was found first.
        Assert.Equal("bake, coat", play.lstFour.Text)
        Assert.Equal("cabin", play.lstFive.Text)
        Assert.Equal("2 of 113 found", play.lblFourCount.Text)
        ' Puzzle 1 has 113 four-letter and 73 five-letter words.
        Assert.Equal("1 of 73 found", play.lblFiveCount.Text)
        Submit(play, "COAT")
        ' Upper-case COAT still counts as the word already found.
        Assert.Equal("You already found this word!", play.stsMessage.Text)
        Submit(play, "golf")
        Assert.Equal("Word Not Found :(", play.stsMessage.Text)
        Submit(play, "bat")
        ' Three letters are refused before any lookup, and the found list is unchanged.
        Assert.Equal("Your word must be 4 or 5 characters!", play.stsMessage.Text)
        Assert.Equal("bake, coat", play.lstFour.Text)
        ' Found words are saved as the same comma-joined text the list shows.
        Assert.Equal("bake, coat", Query("SELECT FourFound FROM tblPuzzles WHERE PuzzleID = 1"))
        Assert.Equal("cabin", Query("SELECT FiveFound FROM tblPuzzles WHERE PuzzleID = 1"))
    End Sub

    <Fact>
    Public Sub ClearProgressEmptiesTheFoundLists()
        Dim play As frmPlay = OpenPuzzle(0)
        Submit(play, "bake")
        Submit(play, "cabin")
        play.btnOpen.PerformClick()
        Dim open As frmOpen = MyProject.Forms.frmOpen
        SelectPuzzle(0)
        Assert.Equal("1 of 113 found", open.lblFourCount.Text)
        Assert.Equal("bake", open.TblPuzzlesDataGridView.Rows(0).Cells(1).Value)
        ' Down arrow to Puzzle 2 and Clear: Puzzle 1 keeps its words.
        open.QryPuzzleNamesDataGridView.CurrentCell = open.QryPuzzleNamesDataGridView.Rows(1).Cells(1)
        ' OnKeyUp with Down tells the list that the selection moved by keyboard rather than by
        ' click.
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(open.QryPuzzleNamesDataGridView, {New KeyEventArgs(Keys.Down)})
        open.btnClear.PerformClick()
        ' Clearing Puzzle 2, which had nothing found, left Puzzle 1's words in the database.
        Assert.Equal("bake", Query("SELECT FourFound FROM tblPuzzles WHERE PuzzleID = 1"))
        SelectPuzzle(0)
        open.btnClear.PerformClick()
        Assert.Equal("0 of 113 found", open.lblFourCount.Text)
        ' In SQLite, || yields NULL if either side is NULL, so an empty result shows both columns
        ' hold empty strings.
        Assert.Equal("", Query("SELECT FourFound || FiveFound FROM tblPuzzles WHERE PuzzleID = 1"))
        open.btnOpen.PerformClick()
        WaitFor(Function() open.IsDisposed)
        ' Opening the cleared puzzle again empties the play screen's list too.
        Assert.Equal("", play.lstFour.Text)
        Assert.Equal("0 of 113 found", play.lblFourCount.Text)
    End Sub

    <Fact>
    Public Sub DeletePuzzleRemovesIt()
        StartGame().btnOpen.PerformClick()
        SelectPuzzle(1)
        ' Armed before Delete so the confirmation is answered Yes; the stopped timer shows the box
        ' appeared.
        Dim confirm As Timer = AnswerMsgBox("Yes")
        MyProject.Forms.frmOpen.btnDelete.PerformClick()
        Assert.False(confirm.Enabled)
        Assert.Equal(1L, Query("SELECT COUNT(*) FROM tblPuzzles"))
        ' ExecuteScalar gives Nothing when no row matches.
        Assert.Null(Query("SELECT PuzzleID FROM tblPuzzles WHERE PuzzleID = 2"))
        Assert.Equal(1, MyProject.Forms.frmOpen.QryPuzzleNamesDataGridView.Rows.Count)
        ' The last puzzle goes too; the empty list's buttons and clicks then do nothing.
        SelectPuzzle(0)
        AnswerMsgBox("Yes")
        Dim open As frmOpen = MyProject.Forms.frmOpen
        open.btnDelete.PerformClick()
        Assert.Equal(0L, Query("SELECT COUNT(*) FROM tblPuzzles"))
        Click(open.QryPuzzleNamesDataGridView)
        open.btnClear.PerformClick()
        open.btnDelete.PerformClick()
        open.btnOpen.PerformClick()
        Application.DoEvents()
        ' Open with nothing selected leaves the form showing instead of closing it.
        Assert.True(open.Visible)
    End Sub
End Class
