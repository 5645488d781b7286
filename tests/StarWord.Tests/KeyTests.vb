''' <summary>The toolbars' keys, pressed as a player presses them (xdotool), while the program's message loop runs.</summary>
Public Class KeyTests

    ''' <summary>Runs the message loop; each step in turn clicks at a control or presses keys; the loop ends after the last.</summary>
    Private Shared Sub PlayerDoes(ByVal ParamArray steps() As Action)
        Dim running As New ApplicationContext()
        Dim nextStep As Integer = 0
        Dim clock As New Timer With {.Interval = 500}
        AddHandler clock.Tick, Sub()
                                   If nextStep = steps.Length Then
                                       clock.Stop()
                                       running.ExitThread()
                                   Else
                                       nextStep += 1
                                       steps(nextStep - 1)()
                                   End If
                               End Sub
        clock.Start()
        Application.Run(running)
    End Sub

    Private Shared Function ClickAt(ByVal target As Func(Of Control), Optional ByVal click As String = " click 1") As Action
        Return Sub()
                   Dim p As Drawing.Point = target().PointToScreen(New Drawing.Point(target().Width \ 2, 10))
                   Process.Start("xdotool", "mousemove " & p.X & " " & p.Y & click).WaitForExit()
               End Sub
    End Function

    Private Shared Function Press(ByVal xdotoolArguments As String) As Action
        Return Sub() Process.Start("xdotool", xdotoolArguments).WaitForExit()
    End Function

    ''' <summary>
    ''' Alt held down while the key is pressed, each in its own turn of the loop. The key closes its
    ''' form; with no window manager the keyboard then goes to the window under the pointer, so the
    ''' pointer is moved onto the play screen, where a window manager would put the focus, before Alt
    ''' is let go.
    ''' </summary>
    Private Shared Function AltKey(ByVal key As String) As Action()
        Return {Press("keydown alt"), Press("key " & key), ClickAt(Function() MyProject.Forms.frmPlay.lstFour, ""), Press("keyup alt")}
    End Function

    <Fact>
    Public Sub KeysThatCloseTheirFormLeaveTheProgramRunning()
        Dim play As frmPlay = StartGame()
        play.btnOpen.PerformClick()
        Dim steps As New List(Of Action)
        steps.Add(ClickAt(Function() MyProject.Forms.frmOpen.QryPuzzleNamesDataGridView))
        steps.AddRange(AltKey("o"))
        steps.Add(Sub() play.btnHint.PerformClick())
        steps.Add(ClickAt(Function() MyProject.Forms.frmHint.txtFourHints))
        steps.AddRange(AltKey("c"))
        steps.Add(Sub() play.btnDict.PerformClick())
        steps.Add(ClickAt(Function() MyProject.Forms.frmDictionary.txtAdd))
        steps.AddRange(AltKey("c"))
        steps.Add(ClickAt(Function() play.txtWIP))
        steps.Add(Press("type bake"))
        steps.Add(Press("key Return"))
        PlayerDoes(steps.ToArray())
        Assert.Equal(1, Application.OpenForms.Count)
        Assert.Equal("B", play.lbl1.Text)
        Assert.Equal("1 of 113 found", play.lblFourCount.Text)
        Assert.Equal("bake", Query("SELECT FourFound FROM tblPuzzles WHERE PuzzleID = 1"))
    End Sub
End Class
