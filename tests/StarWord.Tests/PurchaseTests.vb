''' <summary>
''' Tests the purchase and about dialogs. Each purchase test registers a handler through Answer for
''' the dialog before showing frmPlay. It then waits until the returned timer is disabled before
''' asserting. The dialog is dismissed through its trial link, and the database is checked through
''' Query.
''' </summary>
Public Class PurchaseTests

    <Fact>
    Public Sub FreshStartShowsPurchaseDialogOverTheGame()
        FreshDatabase()
        Dim shown As Boolean
        ' Records whether frmPlay was already visible when the dialog arrived, which shows the
        ' dialog opens over the game.
        Dim trial As Timer = Answer(Function(f) TypeOf f Is dlgPurchase,
                                    Sub(f)
                                        shown = MyProject.Forms.frmPlay.Visible
                                        ClickLink(CType(f, dlgPurchase).linkTrial)
                                    End Sub)
        ' Shown only after the handler is registered, so the dialog is answered when it opens.
        MyProject.Forms.frmPlay.Show()
        WaitFor(Function() Not trial.Enabled)
        Assert.True(shown)
        Assert.False(MyProject.Forms.dlgPurchase.Visible)
        Assert.True(MyProject.Forms.frmPlay.Visible)
    End Sub

    <Fact>
    Public Sub WrongSerialIsRefusedAndNothingStored()
        FreshDatabase()
        Dim seen As New List(Of String)
        Dim dialog As dlgPurchase = Nothing
        Dim activate As Timer = Answer(Function(f) TypeOf f Is dlgPurchase,
                                       Sub(f)
                                           dialog = CType(f, dlgPurchase)
                                           ClickLink(dialog.linkActivate)
                                           dialog.txtSerNoOne.Text = "ABC"
                                           dialog.txtSerNoTwo.Text = "12345"
                                           ' Registered before the click so the resulting message
                                           ' box is answered with OK and its text added to seen.
                                           AnswerMsgBox("OK", seen)
                                           dialog.btnActivate.PerformClick()
                                           ' Leaves through the trial link once activation has
                                           ' been refused.
                                           ClickLink(dialog.linkTrial)
                                       End Sub)
        MyProject.Forms.frmPlay.Show()
        WaitFor(Function() Not activate.Enabled)
        ' Assert.Single requires exactly one message box.
        Assert.StartsWith("Serial# Not Authorized", Assert.Single(seen))
        ' A refused serial must leave sysAuthorization without a stored serial.
        Assert.Equal("", Query("SELECT serno FROM sysAuthorization"))
    End Sub

    <Fact>
    Public Sub AboutLinkHandsItsAddressToTheBrowser()
        Dim log As String = Path.GetTempFileName()
        ' The test expects the link's address to be written to this file.
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", log)
        StartGame().AboutStarWordToolStripMenuItem.PerformClick()
        ClickLink(MyProject.Forms.dlgAbout.LinkLabel1)
        ' GetTempFileName creates an empty file, so any content means the click reached the
        ' browser.
        WaitFor(Function() File.ReadAllText(log) <> "")
        Assert.Equal("http://www.calbevex.example", File.ReadAllText(log).Trim())
    End Sub
End Class
