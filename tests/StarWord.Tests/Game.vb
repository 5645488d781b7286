<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program as a player does: a fresh copy of the seed database, the start, the dialogs
''' answered as they come, and the database read back.
''' </summary>
Friend Module Game

    Private ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Closes every form of the last test and lays down a fresh pzl.db.</summary>
    Public Sub FreshDatabase()
        For Each prop As Reflection.PropertyInfo In MyProject.Forms.GetType().GetProperties()
            prop.SetValue(MyProject.Forms, Nothing, Nothing)
        Next
        Application.DoEvents()
        File.Copy(Path.Combine(Folder, "seed.db"), Path.Combine(Folder, "pzl.db"), True)
    End Sub

    ''' <summary>The start: frmPlay shows, and the purchase dialog over it is left by its trial link.</summary>
    Public Function StartGame() As frmPlay
        FreshDatabase()
        Dim trial As Timer = Answer(Function(f) TypeOf f Is dlgPurchase, Sub(f) ClickLink(CType(f, dlgPurchase).linkTrial))
        MyProject.Forms.frmPlay.Show()
        WaitFor(Function() Not trial.Enabled)
        Return MyProject.Forms.frmPlay
    End Function

    ''' <summary>Start, then Open and double-click the puzzle in the given row of the list.</summary>
    Public Function OpenPuzzle(ByVal listRow As Integer) As frmPlay
        Dim play As frmPlay = StartGame()
        play.btnOpen.PerformClick()
        SelectPuzzle(listRow)
        Dim open As frmOpen = MyProject.Forms.frmOpen
        open.btnOpen.PerformClick()
        WaitFor(Function() open.IsDisposed)
        Return play
    End Function

    ''' <summary>Clicks a puzzle in the Open form's list.</summary>
    Public Sub SelectPuzzle(ByVal listRow As Integer)
        Dim list As DataGridView = MyProject.Forms.frmOpen.QryPuzzleNamesDataGridView
        list.CurrentCell = list.Rows(listRow).Cells(1)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
    End Sub

    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>
    ''' Watches for an open form that isDialog picks and hands it to answer once; the timer stops
    ''' when it has.
    ''' </summary>
    Public Function Answer(ByVal isDialog As Func(Of Form, Boolean), ByVal act As Action(Of Form)) As Timer
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Visible AndAlso isDialog(f) Then
                                           watch.Stop()
                                           act(f)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        watch.Start()
        Return watch
    End Function

    ''' <summary>Answers the next message box with the named button; seen gets its title and text.</summary>
    Public Function AnswerMsgBox(ByVal button As String, Optional ByVal seen As List(Of String) = Nothing) As Timer
        Return Answer(Function(f) MsgBoxButton(f, button) IsNot Nothing,
                      Sub(f)
                          If seen IsNot Nothing Then seen.Add(f.Text & ": " & CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                          MsgBoxButton(f, button).PerformClick()
                      End Sub)
    End Function

    Private Function MsgBoxButton(ByVal f As Form, ByVal text As String) As Button
        If f.GetType().Name <> "MessageBoxForm" Then Return Nothing
        Return f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = text)
    End Function

    Public Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(10)
        Do Until condition() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>The first value that the query finds in pzl.db; @p0, @p1... take the values.</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Folder, "pzl.db"))
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
