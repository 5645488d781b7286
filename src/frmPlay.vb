Public Class frmPlay

    ''' <summary>
    ''' One handler serves all thirteen letter labels. Each click appends that label's text, with no
    ''' check of which circle came before.
    ''' </summary>
    Private Sub lbl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl1.Click, lbl2.Click, lbl3.Click, lbl4.Click, lbl5.Click, lbl6.Click, lbl7.Click, lbl8.Click, lbl9.Click, lbl10.Click, lbl11.Click, lbl12.Click, lbl13.Click
        'appends clicked letters to the words in progress text box
        On Error Resume Next
        Dim clickedLetter As Control = sender
        Dim wordNbrStr As String = clickedLetter.Name
        Dim wordNbr As Int16 = Convert.ToInt16(Mid(wordNbrStr, 4))
        txtWIP.Text = txtWIP.Text & clickedLetter.Text

    End Sub

    Private Sub btnSubmitWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmitWord.Click

        'add the formed and submitted word to the word display list
        Call SubmitWord()

    End Sub
    Private Function AddWord(ByVal tmpWord As String, ByVal tmpCtrl As Control)

        'add word to DB and redraw word lists

        Dim intNbrFoundFive As Int16
        Dim intNbrFound As Int16
        Dim intNbrAvailableFour As Int16
        Dim intNbrAvailableFive As Int16

        ' Both lists hold lowercase words, so the duplicate check and the stored entry use the
        ' lowercase form. Every entry in a found list has the same length and no comma or space,
        ' so a substring hit is a whole-word hit.
        tmpWord = StrConv(tmpWord, VbStrConv.Lowercase)

        'check for dup
        If InStr(tmpCtrl.Text, tmpWord) > 0 Then
            'its a duplicate, don't add, message
            stsMessage.Text = "You already found this word!"
            stsMessage.ForeColor = Drawing.Color.DarkRed
            Beep()
        Else
            ' The newest word goes first. An empty list gets the word alone, so it never starts
            ' with a separator.
            If tmpCtrl.Text.Length > 1 Then
                tmpCtrl.Text = tmpWord & ", " & tmpCtrl.Text
            Else
                tmpCtrl.Text = tmpWord
            End If
        End If

        'counter to use on desplay

        intNbrFound = UBound(Split(lstFour.Text, ",")) 'good, it accounts for the first element of the array
        intNbrFoundFive = UBound(Split(lstFive.Text, ","))

        ' UBound of the split is the comma count, so one is added only for a non-empty list.
        ' Example: "bird, fish" splits into two parts, UBound 1, count 2; an empty list splits
        ' into one empty part and stays 0.
        If lstFour.Text.Length > 0 Then
            intNbrFound += 1
        End If
        If lstFive.Text.Length > 0 Then
            intNbrFoundFive += 1
        End If
        intNbrAvailableFour = UBound(Split(txtAvailableFour.Text, ","))
        intNbrAvailableFive = UBound(Split(txtAvailableFive.Text, ","))


        lblFourCount.Text = intNbrFound & " of " & intNbrAvailableFour & " found"
        lblFiveCount.Text = intNbrFoundFive & " of " & intNbrAvailableFive & " found"


        Return (True)

    End Function

    Private Sub frmPlay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.SysAuthorizationTableAdapter.Fill(Me.Pzl_DataSet.sysAuthorization)
        Me.TblPuzzlesTableAdapter.Fill(Me.Pzl_DataSet.tblPuzzles)
        Me.TblDictionary_4TableAdapter.Fill(Me.Pzl_DataSet.tblDictionary_4)


        Me.TblPuzzlesTableAdapter.cleanFoundFour()
        Me.TblPuzzlesTableAdapter.cleanFoundFive()
    End Sub

    Private Function SaveState()

        ' This will save the current game in the event the player must
        ' exit for an extended period of time before completion

        Try
            ' EndEdit commits the pending edit on the current row, so Update sees the new found
            ' lists.
            TblPuzzlesBindingSource.EndEdit()
            Me.TblPuzzlesTableAdapter.Update(Me.Pzl_DataSet.Tables("tblPuzzles"))

        Catch ex As Exception

            ' A failure shows only in the status bar. The function returns True either way.
            stsMessage.Text = "Update failed"

        End Try

        Return (True)
    End Function


    Private Sub txtWIP_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtWIP.KeyPress
        ' Enter submits the word the same way as the button.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True 'Ignores the actual Enter keypress so it doesn't get "passed along" to the form

            Call SubmitWord()

        End If
    End Sub

    Private Function SubmitWord()

        'connects wip to form button -- condition code -- passes control of
        'word to AddWord (the meat of the deal) Finally, it saves state

        Dim ctrl As Control = Nothing
        Dim lstCtrl As Control = Nothing

        Dim sql As String


        'transform word to uppercase
        txtWIP.Text = StrConv(txtWIP.Text, VbStrConv.Uppercase)

        'set the load database
        sql = "Word = '" & txtWIP.Text & "'"

        ' The length picks which available list and found list apply. Any other length returns
        ' before the lookup, so ctrl is never Nothing below.
        Select Case txtWIP.TextLength
            Case 4
                ctrl = txtAvailableFour
                lstCtrl = lstFour
            Case 5
                ctrl = txtAvailableFive
                lstCtrl = lstFive
            Case Else
                stsMessage.Text = "Your word must be 4 or 5 characters!"
                stsMessage.ForeColor = Drawing.Color.DarkRed
                txtWIP.Text = ""
                Beep()
                GoTo Exit_Function
        End Select

        'find the word
        If InStr(ctrl.Text, StrConv(txtWIP.Text, VbStrConv.Lowercase)) > 0 Then
            'Word was found, add to words and load list box
            stsMessage.Text = "Word Found!"
            stsMessage.ForeColor = Drawing.Color.Black
            ' AddWord gets the uppercase text and lowercases it itself.
            Call AddWord(txtWIP.Text, lstCtrl)
            ' This runs for every word found in the available list, duplicates included, so
            ' progress is saved after each one.
            Call SaveState()

            txtWIP.Focus()

        Else

            'word was not found
            stsMessage.Text = "Word Not Found :("
            stsMessage.ForeColor = Drawing.Color.DarkRed
            Beep()
        End If

        txtWIP.Text = ""
Exit_Function:
        Return (True)


    End Function

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click

        ' frmOpen is the default form instance, so repeated clicks show the same form rather than
        ' a new one.
        frmOpen.Show()


    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        frmMake.Show()

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        frmPrint.Show()
        'when the form loads it will auto populate
        frmPrint.lstFour.Text = txtAvailableFour.Text
        frmPrint.lstFive.Text = txtAvailableFive.Text
        frmPrint.lbl1.Text = lbl1.Text
        frmPrint.lbl2.Text = lbl2.Text
        frmPrint.lbl3.Text = lbl3.Text
        frmPrint.lbl4.Text = lbl4.Text
        frmPrint.lbl5.Text = lbl5.Text
        frmPrint.lbl6.Text = lbl6.Text
        frmPrint.lbl7.Text = lbl7.Text
        frmPrint.lbl8.Text = lbl8.Text
        frmPrint.lbl9.Text = lbl9.Text
        frmPrint.lbl10.Text = lbl10.Text
        frmPrint.lbl11.Text = lbl11.Text
        frmPrint.lbl12.Text = lbl12.Text
        frmPrint.lbl13.Text = lbl13.Text

        frmPrint.TextBox1.Text = UBound(Split(txtAvailableFour.Text, ",")) & " - 4 Letter Words"
        frmPrint.TextBox2.Text = UBound(Split(txtAvailableFive.Text, ",")) & " - 5 Letter Words"

    End Sub


    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmHelp.Show()

    End Sub


    Private Sub HowToPlayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToPlayToolStripMenuItem.Click
        frmHelp.Show()
    End Sub

    Private Sub CheatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheat.Click
        frmCheat.Show()
        ' when the form loads it will auto populate
        frmCheat.lstFour.Text = txtAvailableFour.Text
        frmCheat.lstFive.Text = txtAvailableFive.Text
    End Sub

    Private Sub btnDict_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDict.Click
        frmDictionary.Show()

    End Sub

    Private Sub HintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHint.Click
        frmHint.Show()

    End Sub


    Private Sub frmPlay_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        ' While no serial is stored, the purchase dialog shows over the game window.
        If lblAuthorization.Text = "" Then dlgPurchase.ShowDialog()
    End Sub

    Private Sub AboutStarWordToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutStarWordToolStripMenuItem.Click, AboutStarWordToolStripMenuItem1.Click
        dlgAbout.Show()
    End Sub
End Class
