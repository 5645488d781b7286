Option Strict Off
Option Explicit On

Namespace pzl_DataSetTableAdapters

    '''<summary>
    '''What every table adapter of pzl_DataSet shares: a SqliteDataAdapter on the database that
    '''My.Settings.pzlConnectionString names, filled and updated with its own commands.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class pzl_DataSetTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the select, insert, update and delete commands; the last three share the select
        ''' command's connection.
        ''' </summary>
        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Any of the insert, update or delete texts may be Nothing. The adapter is then left
        ''' without that command, and an Update that meets a row needing it throws.
        ''' </summary>
        Protected Sub New(ByVal selectCommandText As String, ByVal insertCommandText As String, ByVal updateCommandText As String, ByVal deleteCommandText As String)
            MyBase.New
            ' Each adapter opens its own connection from the setting. Fill and Update open and
            ' close that connection themselves when it is closed.
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter(selectCommandText, New Global.Mono.Data.Sqlite.SqliteConnection(Global.StarWord.My.MySettings.Default.pzlConnectionString))
            Me._adapter.InsertCommand = Me.NewCommand(insertCommandText)
            Me._adapter.UpdateCommand = Me.NewCommand(updateCommandText)
            Me._adapter.DeleteCommand = Me.NewCommand(deleteCommandText)
            ' Fills replace a table's rows by default.
            Me.ClearBeforeFill = true
        End Sub
        
        Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                Return Me._adapter
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        '''<summary>
        '''A command on the adapter's connection: each @Column parameter takes the row's current
        '''value of that column, each @Original_Column parameter the value the row was read with.
        '''</summary>
        Private Function NewCommand(ByVal commandText As String) As Global.Mono.Data.Sqlite.SqliteCommand
            ' Nothing stays Nothing, so the constructor can pass an absent command straight
            ' through.
            If (commandText Is Nothing) Then
                Return Nothing
            End If
            ' Built on the select command's connection, so all four commands of one adapter use
            ' the same database connection.
            Dim command As Global.Mono.Data.Sqlite.SqliteCommand = New Global.Mono.Data.Sqlite.SqliteCommand(commandText, Me._adapter.SelectCommand.Connection)
            ' For @Original_ID group 1 matches and group 2 is ID; for @serno group 1 fails and
            ' group 2 is serno. A name written twice in the text is added as two parameters.
            For Each name As Global.System.Text.RegularExpressions.Match In Global.System.Text.RegularExpressions.Regex.Matches(commandText, "@(Original_)?(\w+)")
                ' The parameter name keeps the @ and any Original_ prefix, so it matches the text
                ' exactly.
                Dim parameter As Global.Mono.Data.Sqlite.SqliteParameter = New Global.Mono.Data.Sqlite.SqliteParameter(name.Value)
                parameter.SourceColumn = name.Groups(2).Value
                If name.Groups(1).Success Then
                    ' The row's original value lets WHERE find the record as it was read, even
                    ' after the key column was edited in the table.
                    parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
                End If
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function
        
        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' When false, the fetched rows are added to those already in the table, merged by
            ' primary key where the table has one.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows added or refreshed in the table.
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Overridable Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' Sends each added, changed and deleted row through the matching command and returns
            ' the records affected; rows that succeed are accepted and become Unchanged.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Runs a statement outside any table and returns the number of records it changed.
        ''' </summary>
        Protected Function ExecuteNonQuery(ByVal commandText As String) As Integer
            Dim command As Global.Mono.Data.Sqlite.SqliteCommand = Me.NewCommand(commandText)
            ' A command, unlike the adapter, does not open its connection itself.
            command.Connection.Open
            Try 
                Return command.ExecuteNonQuery
            Finally
                ' Finally closes the connection whether the statement succeeds or throws.
                command.Connection.Close
            End Try
        End Function
    End Class
    
    ''' <summary>
    ''' Only changed rows can be saved here: there is no insert or delete command.
    ''' </summary>
    Public Class sysAuthorizationTableAdapter
        Inherits pzl_DataSetTableAdapter
        
        Public Sub New()
            MyBase.New("SELECT ID, serno FROM sysAuthorization", Nothing, _
                       "UPDATE sysAuthorization SET serno = @serno WHERE ID = @Original_ID", Nothing)
        End Sub
    End Class
    
    Public Class tblDictionary_4TableAdapter
        Inherits pzl_DataSetTableAdapter
        
        Public Sub New()
            ' Dictionaries have no update command, so a word is changed by deleting it and adding
            ' the new spelling. The delete matches on the word as it was read.
            MyBase.New("SELECT Word FROM tblDictionary_4", "INSERT INTO tblDictionary_4 (Word) VALUES (@Word)", _
                       Nothing, "DELETE FROM tblDictionary_4 WHERE Word = @Original_Word")
        End Sub
    End Class
    
    Public Class tblDictionary_5TableAdapter
        Inherits pzl_DataSetTableAdapter
        
        Public Sub New()
            MyBase.New("SELECT Word FROM tblDictionary_5", "INSERT INTO tblDictionary_5 (Word) VALUES (@Word)", _
                       Nothing, "DELETE FROM tblDictionary_5 WHERE Word = @Original_Word")
        End Sub
    End Class
    
    Public Class tblPuzzlesTableAdapter
        Inherits pzl_DataSetTableAdapter
        
        Public Sub New()
            ' PuzzleID is left out of the insert so SQLite assigns it. The trailing SELECT returns
            ' the new row, whose PuzzleID the adapter can copy back into the added DataRow.
            MyBase.New("SELECT PuzzleID, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, FourLtrWords, FiveLtrWords, FourLtrCount, FiveLtrCount, FourFound, FiveFound FROM tblPuzzles", _
                       "INSERT INTO tblPuzzles (txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, FourLtrWords, FiveLtrWords, FourLtrCount, FiveLtrCount, FourFound, FiveFound) " & _
                       "VALUES (@txt1, @txt2, @txt3, @txt4, @txt5, @txt6, @txt7, @txt8, @txt9, @txt10, @txt11, @txt12, @txt13, @FourLtrWords, @FiveLtrWords, @FourLtrCount, @FiveLtrCount, @FourFound, @FiveFound); " & _
                       "SELECT PuzzleID FROM tblPuzzles WHERE PuzzleID = last_insert_rowid()", _
                       "UPDATE tblPuzzles SET txt1 = @txt1, txt2 = @txt2, txt3 = @txt3, txt4 = @txt4, txt5 = @txt5, txt6 = @txt6, txt7 = @txt7, txt8 = @txt8, txt9 = @txt9, txt10 = @txt10, txt11 = @txt11, txt12 = @txt12, txt13 = @txt13, " & _
                       "FourLtrWords = @FourLtrWords, FiveLtrWords = @FiveLtrWords, FourLtrCount = @FourLtrCount, FiveLtrCount = @FiveLtrCount, FourFound = @FourFound, FiveFound = @FiveFound WHERE PuzzleID = @Original_PuzzleID", _
                       "DELETE FROM tblPuzzles WHERE PuzzleID = @Original_PuzzleID")
        End Sub
        
        '''<summary>Sets FourFound to '' where it is NULL.</summary>
        Public Overridable Function cleanFoundFour() As Integer
            ' Returns the number of rows changed, 0 when no FourFound is NULL. Afterwards the
            ' column reads back as a string rather than DBNull.
            Return Me.ExecuteNonQuery("UPDATE tblPuzzles SET FourFound = '' WHERE FourFound IS NULL")
        End Function
        
        '''<summary>Sets FiveFound to '' where it is NULL.</summary>
        Public Overridable Function cleanFoundFive() As Integer
            ' Returns the number of rows changed, as cleanFoundFour does.
            Return Me.ExecuteNonQuery("UPDATE tblPuzzles SET FiveFound = '' WHERE FiveFound IS NULL")
        End Function
    End Class
    
    Public Class qryPuzzleNamesTableAdapter
        Inherits pzl_DataSetTableAdapter
        
        Public Sub New()
            ' Read-only: with no commands, Update works only while the table has no added, changed
            ' or deleted rows.
            MyBase.New("SELECT PuzzleID, PzlName, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, FourLtrCount, FiveLtrCount, FourFound, FiveFound FROM qryPuzzleNames", Nothing, Nothing, Nothing)
        End Sub
    End Class
    
    Public Class tblPuzzles_SavedTableAdapter
        Inherits pzl_DataSetTableAdapter
        
        Public Sub New()
            ' Read-only in the same way as the query adapter.
            MyBase.New("SELECT SavedID, PuzzledID, FourLtrWords, FiveLtrWords FROM tblPuzzles_Saved", Nothing, Nothing, Nothing)
        End Sub
    End Class
    
    Public Class tblHelpTableAdapter
        Inherits pzl_DataSetTableAdapter
        
        Public Sub New()
            ' Help text is read-only too.
            MyBase.New("SELECT HelpID, Topic, Detail FROM tblHelp", Nothing, Nothing, Nothing)
        End Sub
    End Class
    
    '''<summary>
    '''Saves the changes of a whole pzl_DataSet through the table adapters it is given.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Defaults to InsertUpdateDelete, the enum's zero value.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' Without a backup, rows saved before a failure stay accepted while the rest keep their
        ''' pending changes.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate As Boolean
        
        ''' <summary>
        ''' Any adapter left Nothing makes UpdateAll skip its table.
        ''' </summary>
        Public Property sysAuthorizationTableAdapter As sysAuthorizationTableAdapter
        
        Public Property tblDictionary_4TableAdapter As tblDictionary_4TableAdapter
        
        Public Property tblDictionary_5TableAdapter As tblDictionary_5TableAdapter
        
        Public Property tblPuzzlesTableAdapter As tblPuzzlesTableAdapter
        
        Public Property tblPuzzles_SavedTableAdapter As tblPuzzles_SavedTableAdapter
        
        Public Property tblHelpTableAdapter As tblHelpTableAdapter
        
        '''<summary>
        '''Sends every table's added, changed and deleted rows to the database, in the order that
        '''UpdateOrder names, deletes last. Returns the number of rows saved.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As pzl_DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With nothing to save, no adapter is touched and 0 is returned.
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            ' Deletes come last in both orders.
            Dim states() As Global.System.Data.DataViewRowState = {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                states = New Global.System.Data.DataViewRowState() {Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.Deleted}
            End If
            ' Adapters and tables are parallel arrays: index i pairs an adapter with its table, so
            ' a new table must go in at the same place in both.
            Dim adapters() As pzl_DataSetTableAdapter = {Me.sysAuthorizationTableAdapter, Me.tblDictionary_4TableAdapter, Me.tblDictionary_5TableAdapter, Me.tblPuzzlesTableAdapter, Me.tblPuzzles_SavedTableAdapter, Me.tblHelpTableAdapter}
            Dim tables() As Global.System.Data.DataTable = {dataSet.sysAuthorization, dataSet.tblDictionary_4, dataSet.tblDictionary_5, dataSet.tblPuzzles, dataSet.tblPuzzles_Saved, dataSet.tblHelp}
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            ' Copy keeps each row's state as well as its values, so the merge below restores
            ' pending changes.
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = dataSet.Copy
            End If
            Dim result As Integer = 0
            Try 
                ' All tables' rows of one state are sent before any table's rows of the next
                ' state, rather than table by table.
                For Each state As Global.System.Data.DataViewRowState In states
                    For i As Integer = 0 To adapters.Length - 1
                        ' Rows are picked afresh for each state. Added rows saved in an earlier
                        ' pass are accepted by then, so they no longer show as Added or
                        ' ModifiedCurrent.
                        Dim rows() As Global.System.Data.DataRow = tables(i).Select(Nothing, Nothing, state)
                        ' A table whose adapter is Nothing, or that has no rows in this state, is
                        ' skipped, and its changes stay pending.
                        If ((Not (adapters(i)) Is Nothing) AndAlso (rows.Length > 0)) Then
                            ' Update gets just these rows, so each call uses one kind of command.
                            ' The counts add up across tables and states: two inserts and one
                            ' delete return 3.
                            result = (result + adapters(i).Adapter.Update(rows))
                        End If
                    Next
                Next
            Catch
                ' Clear and Merge put the backup's rows and row states back. Without a backup, the
                ' data set is left as the failed updates left it.
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                End If
                ' Throw with no argument rethrows the original exception with its stack.
                Throw
            End Try
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            ''' <summary>
            ''' Added rows first, then modified, then deleted.
            ''' </summary>
            InsertUpdateDelete = 0
            
            ''' <summary>
            ''' Modified rows first, then added, then deleted.
            ''' </summary>
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
