''' <summary>
''' Starting the game loads both puzzles and all 4-letter dictionary rows, matched against the
''' database count and one known word.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartLoadsPuzzlesAndDictionary()
        Dim play As frmPlay = StartGame()
        Assert.Equal(2, play.Pzl_DataSet.tblPuzzles.Count)
        Assert.Equal(CLng(Query("SELECT COUNT(*) FROM tblDictionary_4")), CLng(play.Pzl_DataSet.tblDictionary_4.Count))
        Assert.Contains("BAKE", play.Pzl_DataSet.tblDictionary_4.Select(Function(r) r.Word))
    End Sub
End Class
