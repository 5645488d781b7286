''' <summary>
''' Creates puzzles through the make form and reads them back from pzl.db. CreatePuzzle starts a
''' fresh game, fills one box per letter and presses Create, so fewer than thirteen letters leave
''' the last boxes empty.
''' </summary>
Public Class MakeTests

    Private Shared Function CreatePuzzle(ByVal letters As String) As frmMake
        StartGame().btnCreate.PerformClick()
        Dim form As frmMake = MyProject.Forms.frmMake
        For i As Integer = 1 To letters.Length
            form.Controls("txt" & i).Text = Mid(letters, i, 1)
        Next
        form.btnCreate.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub CreatedPuzzleHoldsTheWordsItsLettersMakeAndPlays()
        CreatePuzzle("STARWORDLINES")
        Dim four As String = CStr(Query("SELECT FourLtrWords FROM tblPuzzles WHERE PuzzleID = 3"))
        Dim five As String = CStr(Query("SELECT FiveLtrWords FROM tblPuzzles WHERE PuzzleID = 3"))
        ' S stands twice, so ASSET is made; A and E stand once, so DATA and TREE are not
        Assert.StartsWith("also, date, dawn, ", four)
        Assert.Contains(" word, ", four)
        Assert.Contains(" asset, ", five)
        Assert.DoesNotContain("data", four)
        Assert.DoesNotContain("tree", four)
        ' FourLtrCount stores the same UBound count that the check below recomputes: 98 words give
        ' 99 comma pieces.
        Assert.Equal(98L, Query("SELECT FourLtrCount FROM tblPuzzles WHERE PuzzleID = 3"))
        Assert.Equal(47L, Query("SELECT FiveLtrCount FROM tblPuzzles WHERE PuzzleID = 3"))
        Assert.Equal(98, UBound(Split(four, ",")))

        Dim play As frmPlay = MyProject.Forms.frmPlay
        play.btnOpen.PerformClick()
        ' The seed holds two puzzles, so the new PuzzleID 3 is the third row.
        SelectPuzzle(2)
        Dim open As frmOpen = MyProject.Forms.frmOpen
        open.btnOpen.PerformClick()
        WaitFor(Function() open.IsDisposed)
        Assert.Equal("S", play.lbl1.Text)
        Assert.Equal("0 of 98 found", play.lblFourCount.Text)
        play.txtWIP.Text = "word"
        play.btnSubmitWord.PerformClick()
        Assert.Equal("Word Found!", play.stsMessage.Text)
    End Sub

    <Fact>
    Public Sub EmptyBoxSavesNothing()
        ' Twelve letters leave box 13 empty, so Create stops at that box and the seed's two
        ' puzzles stay the only rows.
        Dim make As frmMake = CreatePuzzle("STARWORDLINE")
        Assert.Contains("13", make.stsMessage.Text)
        Assert.Equal(2L, Query("SELECT COUNT(*) FROM tblPuzzles"))
    End Sub
End Class
