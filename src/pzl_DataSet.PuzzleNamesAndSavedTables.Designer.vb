Option Strict Off
Option Explicit On

Partial Public Class pzl_DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryPuzzleNamesDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryPuzzleNamesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPuzzleID = New Global.System.Data.DataColumn("PuzzleID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuzzleID)
            Me.columnPzlName = New Global.System.Data.DataColumn("PzlName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPzlName)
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
            Me.columnPzlName.ReadOnly = true
            Me.columnPzlName.MaxLength = 255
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
            Me.columnFourFound.MaxLength = 536870910
            Me.columnFiveFound.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryPuzzleNamesRow() As qryPuzzleNamesRow
            Return CType(Me.NewRow,qryPuzzleNamesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryPuzzleNamesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryPuzzleNamesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryPuzzleNamesRowChanged(Me, New qryPuzzleNamesRowChangeEvent(CType(e.Row,qryPuzzleNamesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryPuzzleNamesRowChanging(Me, New qryPuzzleNamesRowChangeEvent(CType(e.Row,qryPuzzleNamesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryPuzzleNamesRowDeleted(Me, New qryPuzzleNamesRowChangeEvent(CType(e.Row,qryPuzzleNamesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryPuzzleNamesRowDeleting(Me, New qryPuzzleNamesRowChangeEvent(CType(e.Row,qryPuzzleNamesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryPuzzleNamesRow(ByVal row As qryPuzzleNamesRow)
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
            attribute2.FixedValue = "qryPuzzleNamesDataTable"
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
    Public Class tblPuzzles_SavedDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPuzzles_SavedRow)
        
        Private columnSavedID As Global.System.Data.DataColumn
        
        Private columnPuzzledID As Global.System.Data.DataColumn
        
        Private columnFourLtrWords As Global.System.Data.DataColumn
        
        Private columnFiveLtrWords As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPuzzles_Saved"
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
        Public ReadOnly Property SavedIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavedID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PuzzledIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuzzledID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FourLtrWordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFourLtrWords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FiveLtrWordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiveLtrWords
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPuzzles_SavedRow
            Get
                Return CType(Me.Rows(index),tblPuzzles_SavedRow)
            End Get
        End Property
        
        Public Event tblPuzzles_SavedRowChanging As tblPuzzles_SavedRowChangeEventHandler
        
        Public Event tblPuzzles_SavedRowChanged As tblPuzzles_SavedRowChangeEventHandler
        
        Public Event tblPuzzles_SavedRowDeleting As tblPuzzles_SavedRowChangeEventHandler
        
        Public Event tblPuzzles_SavedRowDeleted As tblPuzzles_SavedRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPuzzles_SavedRow(ByVal row As tblPuzzles_SavedRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPuzzles_SavedRow(ByVal parenttblPuzzlesRowBytblPuzzlestblPuzzles_Saved As tblPuzzlesRow, ByVal FourLtrWords As String, ByVal FiveLtrWords As String) As tblPuzzles_SavedRow
            Dim rowtblPuzzles_SavedRow As tblPuzzles_SavedRow = CType(Me.NewRow,tblPuzzles_SavedRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, FourLtrWords, FiveLtrWords}
            If (Not (parenttblPuzzlesRowBytblPuzzlestblPuzzles_Saved) Is Nothing) Then
                columnValuesArray(1) = parenttblPuzzlesRowBytblPuzzlestblPuzzles_Saved(0)
            End If
            rowtblPuzzles_SavedRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPuzzles_SavedRow)
            Return rowtblPuzzles_SavedRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySavedID(ByVal SavedID As Integer) As tblPuzzles_SavedRow
            Return CType(Me.Rows.Find(New Object() {SavedID}),tblPuzzles_SavedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPuzzles_SavedDataTable = CType(MyBase.Clone,tblPuzzles_SavedDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPuzzles_SavedDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSavedID = MyBase.Columns("SavedID")
            Me.columnPuzzledID = MyBase.Columns("PuzzledID")
            Me.columnFourLtrWords = MyBase.Columns("FourLtrWords")
            Me.columnFiveLtrWords = MyBase.Columns("FiveLtrWords")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSavedID = New Global.System.Data.DataColumn("SavedID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSavedID)
            Me.columnPuzzledID = New Global.System.Data.DataColumn("PuzzledID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuzzledID)
            Me.columnFourLtrWords = New Global.System.Data.DataColumn("FourLtrWords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFourLtrWords)
            Me.columnFiveLtrWords = New Global.System.Data.DataColumn("FiveLtrWords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiveLtrWords)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSavedID}, true))
            Me.columnSavedID.AutoIncrement = true
            Me.columnSavedID.AutoIncrementSeed = -1
            Me.columnSavedID.AutoIncrementStep = -1
            Me.columnSavedID.AllowDBNull = false
            Me.columnSavedID.Unique = true
            Me.columnFourLtrWords.MaxLength = 536870910
            Me.columnFiveLtrWords.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPuzzles_SavedRow() As tblPuzzles_SavedRow
            Return CType(Me.NewRow,tblPuzzles_SavedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPuzzles_SavedRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPuzzles_SavedRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPuzzles_SavedRowChanged(Me, New tblPuzzles_SavedRowChangeEvent(CType(e.Row,tblPuzzles_SavedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPuzzles_SavedRowChanging(Me, New tblPuzzles_SavedRowChangeEvent(CType(e.Row,tblPuzzles_SavedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPuzzles_SavedRowDeleted(Me, New tblPuzzles_SavedRowChangeEvent(CType(e.Row,tblPuzzles_SavedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPuzzles_SavedRowDeleting(Me, New tblPuzzles_SavedRowChangeEvent(CType(e.Row,tblPuzzles_SavedRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPuzzles_SavedRow(ByVal row As tblPuzzles_SavedRow)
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
            attribute2.FixedValue = "tblPuzzles_SavedDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblHelpDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblHelpRow)
        
        Private columnHelpID As Global.System.Data.DataColumn
        
        Private columnTopic As Global.System.Data.DataColumn
        
        Private columnDetail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHelp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event tblHelpRowChanging As tblHelpRowChangeEventHandler
        
        Public Event tblHelpRowChanged As tblHelpRowChangeEventHandler
        
        Public Event tblHelpRowDeleting As tblHelpRowChangeEventHandler
        
        Public Event tblHelpRowDeleted As tblHelpRowChangeEventHandler
        
    End Class
    
End Class
