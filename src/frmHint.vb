Public Class frmHint

    Public HintCount As Short  'Tracks the number of letters we've shown in hints

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes after the toolbar has finished with the click or key.
        Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
    End Sub


    ''' <summary>
    ''' The hidden boxes collect the unfound words as comma-separated text that DisplayHints splits
    ''' again.
    ''' </summary>
    Private Sub frmHint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Initialize counter to one
        HintCount = 1


        frmPlay.lstFour.Text = frmPlay.lstFour.Text

        Dim FourEntries As String      'This variable holds current answers plus the next one could use
        Dim FiveEntries As String      'This variable holds current answers plus the next one could use
        Dim TotFour As Array           'Total four letter words available
        Dim TotFive As Array           'Total five letter words available
        Dim x As Integer
        Dim y As Integer

        'Build the string of word found
        FourEntries = "1234, " & frmPlay.lstFour.Text
        FiveEntries = "1234, " & frmPlay.lstFive.Text

        TotFour = Split(frmPlay.txtAvailableFour.Text, ",")
        TotFive = Split(frmPlay.txtAvailableFive.Text, ",")
        For x = 0 To UBound(TotFour)
            ' InStr returns 0 when the word is absent, so only words not yet found are kept;
            ' because it matches substrings, a word that occurs inside any found entry is dropped
            ' as well.
            If InStr(FourEntries, TotFour(x)) = Nothing Then
                hidFourHints.Text = hidFourHints.Text & TotFour(x) & ", "
            End If
        Next

        For y = 0 To UBound(TotFive)
            If InStr(FiveEntries, TotFive(y)) = Nothing Then
                hidFiveHints.Text = hidFiveHints.Text & TotFive(y) & ", "
            End If
        Next

        DisplayHints(1)

    End Sub


    ''' <summary>
    ''' With Ltrs of 2, a four-letter word shows as "AB__" and a five-letter one as "AB___"; from 5
    ''' up the blank loops run zero times and whole words show.
    ''' </summary>
    Private Function DisplayHints(ByVal Ltrs As Short)

        'Sets number of letters in first hint; default value is one.

        Dim TotFour As Array           'Total four letter words available
        Dim TotFive As Array           'Total five letter words available
        Dim LbkFour As String = ""    'This variable is used to build a line of blanking characters
        Dim LbkFive As String = ""    'This variable is used to build a line of blanking characters
        Dim x As Integer
        Dim y As Integer

        'I used the numbers 4 and 5 because they are the only real words you can make in this game

        'Complete the line of blanking characters
        For x = 1 To 4 - Ltrs
            LbkFour = LbkFour & "_"
        Next
        For y = 1 To 5 - Ltrs
            LbkFive = LbkFive & "_"
        Next

        TotFour = Split(hidFourHints.Text, ",")
        TotFive = Split(hidFiveHints.Text, ",")

        'Display the hints
        txtFourHints.Text = Mid(StrConv(Trim(TotFour(0)), vbUpperCase), 1, Ltrs) & LbkFour
        ' Items that came after ", " in the puzzle's list begin with a space, hence Trim; so does
        ' the first item once the puzzle's first word is found. The hidden text ends with ", ", so
        ' the last item is blank and is not shown.
        For x = 1 To UBound(TotFour) - 1
            txtFourHints.Text = txtFourHints.Text & vbNewLine & Mid(StrConv(Trim(TotFour(x)), vbUpperCase), 1, Ltrs) & LbkFour
        Next


        txtFiveHints.Text = Mid(StrConv(Trim(TotFive(0)), vbUpperCase), 1, Ltrs) & LbkFive
        For y = 1 To UBound(TotFive) - 1
            txtFiveHints.Text = txtFiveHints.Text & vbNewLine & Mid(StrConv(Trim(TotFive(y)), vbUpperCase), 1, Ltrs) & LbkFive
        Next

        Return True

    End Function

    ''' <summary>
    ''' HintCount only grows, so presses after the fifth change nothing shown.
    ''' </summary>
    Private Sub btnAddFour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFour.Click

        'Increment the letters showing by one
        HintCount += 1

        'Call the function and pass in the on letters
        DisplayHints(HintCount)

    End Sub

End Class
