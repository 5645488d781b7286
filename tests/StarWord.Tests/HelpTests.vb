''' <summary>
''' Opens How To Play from the menu and checks the six topics, and that choosing the sixth,
''' Printing, shows its text.
''' </summary>
Public Class HelpTests

    <Fact>
    Public Sub HowToListsTopicsAndShowsTheChosenText()
        StartGame().HowToPlayToolStripMenuItem.PerformClick()
        Dim help As frmHelp = MyProject.Forms.frmHelp
        Assert.Equal(6, help.lstTopic.Items.Count)
        help.lstTopic.SelectedIndex = 5
        Assert.Equal("Printing", help.lstTopic.Text)
        Assert.StartsWith("Open a puzzle and press Print", help.txtDetail.Text)
    End Sub
End Class
