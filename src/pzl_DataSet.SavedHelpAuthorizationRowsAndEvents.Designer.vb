Option Strict Off
Option Explicit On

Partial Public Class pzl_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryPuzzleNamesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt10() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt10' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt11() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt11' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt12() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt12' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt13() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt13' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FourLtrCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.FourLtrCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourLtrCount' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.FourLtrCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiveLtrCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.FiveLtrCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiveLtrCount' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.FiveLtrCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FourFound() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.FourFoundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourFound' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.FourFoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiveFound() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.FiveFoundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiveFound' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.FiveFoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPzlNameNull() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.PzlNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPzlNameNull()
            Me(Me.tableqryPuzzleNames.PzlNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt1Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt1Null()
            Me(Me.tableqryPuzzleNames.txt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt2Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt2Null()
            Me(Me.tableqryPuzzleNames.txt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt3Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt3Null()
            Me(Me.tableqryPuzzleNames.txt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt4Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt4Null()
            Me(Me.tableqryPuzzleNames.txt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt5Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt5Null()
            Me(Me.tableqryPuzzleNames.txt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt6Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt6Null()
            Me(Me.tableqryPuzzleNames.txt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt7Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt7Null()
            Me(Me.tableqryPuzzleNames.txt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt8Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt8Null()
            Me(Me.tableqryPuzzleNames.txt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt9Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt9Null()
            Me(Me.tableqryPuzzleNames.txt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt10Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt10Null()
            Me(Me.tableqryPuzzleNames.txt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt11Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt11Null()
            Me(Me.tableqryPuzzleNames.txt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt12Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt12Null()
            Me(Me.tableqryPuzzleNames.txt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt13Null() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.txt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt13Null()
            Me(Me.tableqryPuzzleNames.txt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFourLtrCountNull() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.FourLtrCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFourLtrCountNull()
            Me(Me.tableqryPuzzleNames.FourLtrCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiveLtrCountNull() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.FiveLtrCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiveLtrCountNull()
            Me(Me.tableqryPuzzleNames.FiveLtrCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFourFoundNull() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.FourFoundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFourFoundNull()
            Me(Me.tableqryPuzzleNames.FourFoundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiveFoundNull() As Boolean
            Return Me.IsNull(Me.tableqryPuzzleNames.FiveFoundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiveFoundNull()
            Me(Me.tableqryPuzzleNames.FiveFoundColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblPuzzles_SavedRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPuzzles_Saved As tblPuzzles_SavedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPuzzles_Saved = CType(Me.Table,tblPuzzles_SavedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SavedID() As Integer
            Get
                Return CType(Me(Me.tabletblPuzzles_Saved.SavedIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPuzzles_Saved.SavedIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuzzledID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles_Saved.PuzzledIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuzzledID' in table 'tblPuzzles_Saved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles_Saved.PuzzledIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FourLtrWords() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles_Saved.FourLtrWordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourLtrWords' in table 'tblPuzzles_Saved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles_Saved.FourLtrWordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiveLtrWords() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles_Saved.FiveLtrWordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiveLtrWords' in table 'tblPuzzles_Saved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles_Saved.FiveLtrWordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPuzzlesRow() As tblPuzzlesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPuzzlestblPuzzles_Saved")),tblPuzzlesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPuzzlestblPuzzles_Saved"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPuzzledIDNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles_Saved.PuzzledIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPuzzledIDNull()
            Me(Me.tabletblPuzzles_Saved.PuzzledIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFourLtrWordsNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles_Saved.FourLtrWordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFourLtrWordsNull()
            Me(Me.tabletblPuzzles_Saved.FourLtrWordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiveLtrWordsNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles_Saved.FiveLtrWordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiveLtrWordsNull()
            Me(Me.tabletblPuzzles_Saved.FiveLtrWordsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblHelpRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblHelp As tblHelpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblHelp = CType(Me.Table,tblHelpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HelpID() As Integer
            Get
                Return CType(Me(Me.tabletblHelp.HelpIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblHelp.HelpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Topic() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHelp.TopicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Topic' in table 'tblHelp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHelp.TopicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Detail() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblHelp.DetailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Detail' in table 'tblHelp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHelp.DetailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTopicNull() As Boolean
            Return Me.IsNull(Me.tabletblHelp.TopicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTopicNull()
            Me(Me.tabletblHelp.TopicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailNull() As Boolean
            Return Me.IsNull(Me.tabletblHelp.DetailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailNull()
            Me(Me.tabletblHelp.DetailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sysAuthorizationRow
        Inherits Global.System.Data.DataRow
        
        Private tablesysAuthorization As sysAuthorizationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesysAuthorization = CType(Me.Table,sysAuthorizationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablesysAuthorization.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablesysAuthorization.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property serno() As String
            Get
                Try 
                    Return CType(Me(Me.tablesysAuthorization.sernoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serno' in table 'sysAuthorization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesysAuthorization.sernoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssernoNull() As Boolean
            Return Me.IsNull(Me.tablesysAuthorization.sernoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsernoNull()
            Me(Me.tablesysAuthorization.sernoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDictionary_4RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblDictionary_4Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblDictionary_4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblDictionary_4Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDictionary_5RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblDictionary_5Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblDictionary_5Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblDictionary_5Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPuzzlesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPuzzlesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPuzzlesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPuzzlesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryPuzzleNamesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryPuzzleNamesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qryPuzzleNamesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qryPuzzleNamesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPuzzles_SavedRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPuzzles_SavedRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblPuzzles_SavedRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblPuzzles_SavedRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblHelpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblHelpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblHelpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblHelpRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class sysAuthorizationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As sysAuthorizationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As sysAuthorizationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As sysAuthorizationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub qryPuzzleNamesRowChangeEventHandler(ByVal sender As Object, ByVal e As qryPuzzleNamesRowChangeEvent)
    
    Public Delegate Sub sysAuthorizationRowChangeEventHandler(ByVal sender As Object, ByVal e As sysAuthorizationRowChangeEvent)
    
    Public Delegate Sub tblDictionary_4RowChangeEventHandler(ByVal sender As Object, ByVal e As tblDictionary_4RowChangeEvent)
    
    Public Delegate Sub tblDictionary_5RowChangeEventHandler(ByVal sender As Object, ByVal e As tblDictionary_5RowChangeEvent)
    
    Public Delegate Sub tblHelpRowChangeEventHandler(ByVal sender As Object, ByVal e As tblHelpRowChangeEvent)
    
    Public Delegate Sub tblPuzzlesRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPuzzlesRowChangeEvent)
    
    Public Delegate Sub tblPuzzles_SavedRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPuzzles_SavedRowChangeEvent)
End Class
