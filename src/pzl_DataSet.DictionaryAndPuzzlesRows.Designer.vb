Partial Public Class pzl_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDictionary_4Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Word() As String
            Get
                Return CType(Me(Me.tabletblDictionary_4.WordColumn),String)
            End Get
            Set
                Me(Me.tabletblDictionary_4.WordColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblDictionary_5Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblDictionary_5 As tblDictionary_5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDictionary_5 = CType(Me.Table,tblDictionary_5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Word() As String
            Get
                Return CType(Me(Me.tabletblDictionary_5.WordColumn),String)
            End Get
            Set
                Me(Me.tabletblDictionary_5.WordColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPuzzlesRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPuzzles As tblPuzzlesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPuzzles = CType(Me.Table,tblPuzzlesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuzzleID() As Integer
            Get
                Return CType(Me(Me.tabletblPuzzles.PuzzleIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPuzzles.PuzzleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt1' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt2' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt3' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt4' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt5' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt6' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt7' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt8' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt9' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt10' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt11' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt12' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.txt13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt13' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.txt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FourLtrWords() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.FourLtrWordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourLtrWords' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.FourLtrWordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiveLtrWords() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.FiveLtrWordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiveLtrWords' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.FiveLtrWordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FourLtrCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.FourLtrCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourLtrCount' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.FourLtrCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiveLtrCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.FiveLtrCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiveLtrCount' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.FiveLtrCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FourFound() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.FourFoundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourFound' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.FourFoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FiveFound() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPuzzles.FiveFoundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FiveFound' in table 'tblPuzzles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPuzzles.FiveFoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt1Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt1Null()
            Me(Me.tabletblPuzzles.txt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt2Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt2Null()
            Me(Me.tabletblPuzzles.txt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt3Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt3Null()
            Me(Me.tabletblPuzzles.txt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt4Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt4Null()
            Me(Me.tabletblPuzzles.txt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt5Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt5Null()
            Me(Me.tabletblPuzzles.txt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt6Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt6Null()
            Me(Me.tabletblPuzzles.txt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt7Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt7Null()
            Me(Me.tabletblPuzzles.txt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt8Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt8Null()
            Me(Me.tabletblPuzzles.txt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt9Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt9Null()
            Me(Me.tabletblPuzzles.txt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt10Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt10Null()
            Me(Me.tabletblPuzzles.txt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt11Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt11Null()
            Me(Me.tabletblPuzzles.txt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt12Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt12Null()
            Me(Me.tabletblPuzzles.txt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istxt13Null() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.txt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settxt13Null()
            Me(Me.tabletblPuzzles.txt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFourLtrWordsNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.FourLtrWordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFourLtrWordsNull()
            Me(Me.tabletblPuzzles.FourLtrWordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiveLtrWordsNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.FiveLtrWordsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiveLtrWordsNull()
            Me(Me.tabletblPuzzles.FiveLtrWordsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFourLtrCountNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.FourLtrCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFourLtrCountNull()
            Me(Me.tabletblPuzzles.FourLtrCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiveLtrCountNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.FiveLtrCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiveLtrCountNull()
            Me(Me.tabletblPuzzles.FiveLtrCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFourFoundNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.FourFoundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFourFoundNull()
            Me(Me.tabletblPuzzles.FourFoundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFiveFoundNull() As Boolean
            Return Me.IsNull(Me.tabletblPuzzles.FiveFoundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFiveFoundNull()
            Me(Me.tabletblPuzzles.FiveFoundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPuzzles_SavedRows() As tblPuzzles_SavedRow()
            If (Me.Table.ChildRelations("tblPuzzlestblPuzzles_Saved") Is Nothing) Then
                Return New tblPuzzles_SavedRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPuzzlestblPuzzles_Saved")),tblPuzzles_SavedRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryPuzzleNamesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryPuzzleNames As qryPuzzleNamesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryPuzzleNames = CType(Me.Table,qryPuzzleNamesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PuzzleID() As Integer
            Get
                Return CType(Me(Me.tableqryPuzzleNames.PuzzleIDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryPuzzleNames.PuzzleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PzlName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.PzlNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PzlName' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.PzlNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt1' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt2' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt3' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt4() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt4' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt5() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt5' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt6() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt6' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt7() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt7' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt8() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt8' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txt9() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryPuzzleNames.txt9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txt9' in table 'qryPuzzleNames' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryPuzzleNames.txt9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
