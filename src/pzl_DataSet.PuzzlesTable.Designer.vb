Option Strict Off
Option Explicit On

Partial Public Class pzl_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPuzzlesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPuzzlesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPuzzlesRow(ByVal txt1 As String, ByVal txt2 As String, ByVal txt3 As String, ByVal txt4 As String, ByVal txt5 As String, ByVal txt6 As String, ByVal txt7 As String, ByVal txt8 As String, ByVal txt9 As String, ByVal txt10 As String, ByVal txt11 As String, ByVal txt12 As String, ByVal txt13 As String, ByVal FourLtrWords As String, ByVal FiveLtrWords As String, ByVal FourLtrCount As Integer, ByVal FiveLtrCount As Integer, ByVal FourFound As String, ByVal FiveFound As String) As tblPuzzlesRow
            Dim rowtblPuzzlesRow As tblPuzzlesRow = CType(Me.NewRow,tblPuzzlesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, FourLtrWords, FiveLtrWords, FourLtrCount, FiveLtrCount, FourFound, FiveFound}
            rowtblPuzzlesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPuzzlesRow)
            Return rowtblPuzzlesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPuzzleID(ByVal PuzzleID As Integer) As tblPuzzlesRow
            Return CType(Me.Rows.Find(New Object() {PuzzleID}),tblPuzzlesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPuzzlesDataTable = CType(MyBase.Clone,tblPuzzlesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPuzzlesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPuzzleID = MyBase.Columns("PuzzleID")
            Me.columntxt1 = MyBase.Columns("txt1")
            Me.columntxt2 = MyBase.Columns("txt2")
            Me.columntxt3 = MyBase.Columns("txt3")
            Me.columntxt4 = MyBase.Columns("txt4")
            Me.columntxt5 = MyBase.Columns("txt5")
            Me.columntxt6 = MyBase.Columns("txt6")
            Me.columntxt7 = MyBase.Columns("txt7")
            Me.columntxt8 = MyBase.Columns("txt8")
            Me.columntxt9 = MyBase.Columns("txt9")
            Me.columntxt10 = MyBase.Columns("txt10")
            Me.columntxt11 = MyBase.Columns("txt11")
            Me.columntxt12 = MyBase.Columns("txt12")
            Me.columntxt13 = MyBase.Columns("txt13")
            Me.columnFourLtrWords = MyBase.Columns("FourLtrWords")
            Me.columnFiveLtrWords = MyBase.Columns("FiveLtrWords")
            Me.columnFourLtrCount = MyBase.Columns("FourLtrCount")
            Me.columnFiveLtrCount = MyBase.Columns("FiveLtrCount")
            Me.columnFourFound = MyBase.Columns("FourFound")
            Me.columnFiveFound = MyBase.Columns("FiveFound")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPuzzleID = New Global.System.Data.DataColumn("PuzzleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuzzleID)
            Me.columntxt1 = New Global.System.Data.DataColumn("txt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt1)
            Me.columntxt2 = New Global.System.Data.DataColumn("txt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt2)
            Me.columntxt3 = New Global.System.Data.DataColumn("txt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt3)
            Me.columntxt4 = New Global.System.Data.DataColumn("txt4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt4)
            Me.columntxt5 = New Global.System.Data.DataColumn("txt5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt5)
            Me.columntxt6 = New Global.System.Data.DataColumn("txt6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt6)
            Me.columntxt7 = New Global.System.Data.DataColumn("txt7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt7)
            Me.columntxt8 = New Global.System.Data.DataColumn("txt8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt8)
            Me.columntxt9 = New Global.System.Data.DataColumn("txt9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt9)
            Me.columntxt10 = New Global.System.Data.DataColumn("txt10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt10)
            Me.columntxt11 = New Global.System.Data.DataColumn("txt11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt11)
            Me.columntxt12 = New Global.System.Data.DataColumn("txt12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt12)
            Me.columntxt13 = New Global.System.Data.DataColumn("txt13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxt13)
            Me.columnFourLtrWords = New Global.System.Data.DataColumn("FourLtrWords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFourLtrWords)
            Me.columnFiveLtrWords = New Global.System.Data.DataColumn("FiveLtrWords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiveLtrWords)
            Me.columnFourLtrCount = New Global.System.Data.DataColumn("FourLtrCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFourLtrCount)
            Me.columnFiveLtrCount = New Global.System.Data.DataColumn("FiveLtrCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiveLtrCount)
            Me.columnFourFound = New Global.System.Data.DataColumn("FourFound", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFourFound)
            Me.columnFiveFound = New Global.System.Data.DataColumn("FiveFound", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiveFound)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPuzzleID}, true))
            Me.columnPuzzleID.AutoIncrement = true
            Me.columnPuzzleID.AutoIncrementSeed = -1
            Me.columnPuzzleID.AutoIncrementStep = -1
            Me.columnPuzzleID.AllowDBNull = false
            Me.columnPuzzleID.Unique = true
            Me.columntxt1.MaxLength = 1
            Me.columntxt2.MaxLength = 1
            Me.columntxt3.MaxLength = 1
            Me.columntxt4.MaxLength = 1
            Me.columntxt5.MaxLength = 1
            Me.columntxt6.MaxLength = 1
            Me.columntxt7.MaxLength = 1
            Me.columntxt8.MaxLength = 1
            Me.columntxt9.MaxLength = 1
            Me.columntxt10.MaxLength = 1
            Me.columntxt11.MaxLength = 1
            Me.columntxt12.MaxLength = 1
            Me.columntxt13.MaxLength = 1
            Me.columnFourLtrWords.MaxLength = 536870910
            Me.columnFiveLtrWords.MaxLength = 536870910
            Me.columnFourFound.MaxLength = 536870910
            Me.columnFiveFound.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPuzzlesRow() As tblPuzzlesRow
            Return CType(Me.NewRow,tblPuzzlesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPuzzlesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPuzzlesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPuzzlesRowChanged(Me, New tblPuzzlesRowChangeEvent(CType(e.Row,tblPuzzlesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPuzzlesRowChanging(Me, New tblPuzzlesRowChangeEvent(CType(e.Row,tblPuzzlesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPuzzlesRowDeleted(Me, New tblPuzzlesRowChangeEvent(CType(e.Row,tblPuzzlesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPuzzlesRowDeleting(Me, New tblPuzzlesRowChangeEvent(CType(e.Row,tblPuzzlesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPuzzlesRow(ByVal row As tblPuzzlesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As pzl_DataSet = New pzl_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblPuzzlesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryPuzzleNamesDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryPuzzleNamesRow)
        
        Private columnPuzzleID As Global.System.Data.DataColumn
        
        Private columnPzlName As Global.System.Data.DataColumn
        
        Private columntxt1 As Global.System.Data.DataColumn
        
        Private columntxt2 As Global.System.Data.DataColumn
        
        Private columntxt3 As Global.System.Data.DataColumn
        
        Private columntxt4 As Global.System.Data.DataColumn
        
        Private columntxt5 As Global.System.Data.DataColumn
        
        Private columntxt6 As Global.System.Data.DataColumn
        
        Private columntxt7 As Global.System.Data.DataColumn
        
        Private columntxt8 As Global.System.Data.DataColumn
        
        Private columntxt9 As Global.System.Data.DataColumn
        
        Private columntxt10 As Global.System.Data.DataColumn
        
        Private columntxt11 As Global.System.Data.DataColumn
        
        Private columntxt12 As Global.System.Data.DataColumn
        
        Private columntxt13 As Global.System.Data.DataColumn
        
        Private columnFourLtrCount As Global.System.Data.DataColumn
        
        Private columnFiveLtrCount As Global.System.Data.DataColumn
        
        Private columnFourFound As Global.System.Data.DataColumn
        
        Private columnFiveFound As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryPuzzleNames"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuzzleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuzzleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PzlNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPzlName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntxt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FourLtrCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFourLtrCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiveLtrCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiveLtrCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FourFoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFourFound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiveFoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiveFound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryPuzzleNamesRow
            Get
                Return CType(Me.Rows(index),qryPuzzleNamesRow)
            End Get
        End Property
        
        Public Event qryPuzzleNamesRowChanging As qryPuzzleNamesRowChangeEventHandler
        
        Public Event qryPuzzleNamesRowChanged As qryPuzzleNamesRowChangeEventHandler
        
        Public Event qryPuzzleNamesRowDeleting As qryPuzzleNamesRowChangeEventHandler
        
        Public Event qryPuzzleNamesRowDeleted As qryPuzzleNamesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryPuzzleNamesRow(ByVal row As qryPuzzleNamesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryPuzzleNamesRow(ByVal PzlName As String, ByVal txt1 As String, ByVal txt2 As String, ByVal txt3 As String, ByVal txt4 As String, ByVal txt5 As String, ByVal txt6 As String, ByVal txt7 As String, ByVal txt8 As String, ByVal txt9 As String, ByVal txt10 As String, ByVal txt11 As String, ByVal txt12 As String, ByVal txt13 As String, ByVal FourLtrCount As Integer, ByVal FiveLtrCount As Integer, ByVal FourFound As String, ByVal FiveFound As String) As qryPuzzleNamesRow
            Dim rowqryPuzzleNamesRow As qryPuzzleNamesRow = CType(Me.NewRow,qryPuzzleNamesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PzlName, txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, FourLtrCount, FiveLtrCount, FourFound, FiveFound}
            rowqryPuzzleNamesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryPuzzleNamesRow)
            Return rowqryPuzzleNamesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPuzzleID(ByVal PuzzleID As Integer) As qryPuzzleNamesRow
            Return CType(Me.Rows.Find(New Object() {PuzzleID}),qryPuzzleNamesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryPuzzleNamesDataTable = CType(MyBase.Clone,qryPuzzleNamesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryPuzzleNamesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPuzzleID = MyBase.Columns("PuzzleID")
            Me.columnPzlName = MyBase.Columns("PzlName")
            Me.columntxt1 = MyBase.Columns("txt1")
            Me.columntxt2 = MyBase.Columns("txt2")
            Me.columntxt3 = MyBase.Columns("txt3")
            Me.columntxt4 = MyBase.Columns("txt4")
            Me.columntxt5 = MyBase.Columns("txt5")
            Me.columntxt6 = MyBase.Columns("txt6")
            Me.columntxt7 = MyBase.Columns("txt7")
            Me.columntxt8 = MyBase.Columns("txt8")
            Me.columntxt9 = MyBase.Columns("txt9")
            Me.columntxt10 = MyBase.Columns("txt10")
            Me.columntxt11 = MyBase.Columns("txt11")
            Me.columntxt12 = MyBase.Columns("txt12")
            Me.columntxt13 = MyBase.Columns("txt13")
            Me.columnFourLtrCount = MyBase.Columns("FourLtrCount")
            Me.columnFiveLtrCount = MyBase.Columns("FiveLtrCount")
            Me.columnFourFound = MyBase.Columns("FourFound")
            Me.columnFiveFound = MyBase.Columns("FiveFound")
        End Sub
        
    End Class
    
End Class
