Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("pzl_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class pzl_DataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblDictionary_4 As tblDictionary_4DataTable
    
    Private tabletblDictionary_5 As tblDictionary_5DataTable
    
    Private tabletblPuzzles As tblPuzzlesDataTable
    
    Private tableqryPuzzleNames As qryPuzzleNamesDataTable
    
    Private tabletblPuzzles_Saved As tblPuzzles_SavedDataTable
    
    Private tabletblHelp As tblHelpDataTable
    
    Private tablesysAuthorization As sysAuthorizationDataTable
    
    Private relationtblPuzzlestblPuzzles_Saved As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblDictionary_4")) Is Nothing) Then
                MyBase.Tables.Add(New tblDictionary_4DataTable(ds.Tables("tblDictionary_4")))
            End If
            If (Not (ds.Tables("tblDictionary_5")) Is Nothing) Then
                MyBase.Tables.Add(New tblDictionary_5DataTable(ds.Tables("tblDictionary_5")))
            End If
            If (Not (ds.Tables("tblPuzzles")) Is Nothing) Then
                MyBase.Tables.Add(New tblPuzzlesDataTable(ds.Tables("tblPuzzles")))
            End If
            If (Not (ds.Tables("qryPuzzleNames")) Is Nothing) Then
                MyBase.Tables.Add(New qryPuzzleNamesDataTable(ds.Tables("qryPuzzleNames")))
            End If
            If (Not (ds.Tables("tblPuzzles_Saved")) Is Nothing) Then
                MyBase.Tables.Add(New tblPuzzles_SavedDataTable(ds.Tables("tblPuzzles_Saved")))
            End If
            If (Not (ds.Tables("tblHelp")) Is Nothing) Then
                MyBase.Tables.Add(New tblHelpDataTable(ds.Tables("tblHelp")))
            End If
            If (Not (ds.Tables("sysAuthorization")) Is Nothing) Then
                MyBase.Tables.Add(New sysAuthorizationDataTable(ds.Tables("sysAuthorization")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDictionary_4() As tblDictionary_4DataTable
        Get
            Return Me.tabletblDictionary_4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDictionary_5() As tblDictionary_5DataTable
        Get
            Return Me.tabletblDictionary_5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPuzzles() As tblPuzzlesDataTable
        Get
            Return Me.tabletblPuzzles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryPuzzleNames() As qryPuzzleNamesDataTable
        Get
            Return Me.tableqryPuzzleNames
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPuzzles_Saved() As tblPuzzles_SavedDataTable
        Get
            Return Me.tabletblPuzzles_Saved
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblHelp() As tblHelpDataTable
        Get
            Return Me.tabletblHelp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sysAuthorization() As sysAuthorizationDataTable
        Get
            Return Me.tablesysAuthorization
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As pzl_DataSet = CType(MyBase.Clone,pzl_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblDictionary_4")) Is Nothing) Then
                MyBase.Tables.Add(New tblDictionary_4DataTable(ds.Tables("tblDictionary_4")))
            End If
            If (Not (ds.Tables("tblDictionary_5")) Is Nothing) Then
                MyBase.Tables.Add(New tblDictionary_5DataTable(ds.Tables("tblDictionary_5")))
            End If
            If (Not (ds.Tables("tblPuzzles")) Is Nothing) Then
                MyBase.Tables.Add(New tblPuzzlesDataTable(ds.Tables("tblPuzzles")))
            End If
            If (Not (ds.Tables("qryPuzzleNames")) Is Nothing) Then
                MyBase.Tables.Add(New qryPuzzleNamesDataTable(ds.Tables("qryPuzzleNames")))
            End If
            If (Not (ds.Tables("tblPuzzles_Saved")) Is Nothing) Then
                MyBase.Tables.Add(New tblPuzzles_SavedDataTable(ds.Tables("tblPuzzles_Saved")))
            End If
            If (Not (ds.Tables("tblHelp")) Is Nothing) Then
                MyBase.Tables.Add(New tblHelpDataTable(ds.Tables("tblHelp")))
            End If
            If (Not (ds.Tables("sysAuthorization")) Is Nothing) Then
                MyBase.Tables.Add(New sysAuthorizationDataTable(ds.Tables("sysAuthorization")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblDictionary_4 = CType(MyBase.Tables("tblDictionary_4"),tblDictionary_4DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDictionary_4) Is Nothing) Then
                Me.tabletblDictionary_4.InitVars
            End If
        End If
        Me.tabletblDictionary_5 = CType(MyBase.Tables("tblDictionary_5"),tblDictionary_5DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDictionary_5) Is Nothing) Then
                Me.tabletblDictionary_5.InitVars
            End If
        End If
        Me.tabletblPuzzles = CType(MyBase.Tables("tblPuzzles"),tblPuzzlesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPuzzles) Is Nothing) Then
                Me.tabletblPuzzles.InitVars
            End If
        End If
        Me.tableqryPuzzleNames = CType(MyBase.Tables("qryPuzzleNames"),qryPuzzleNamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryPuzzleNames) Is Nothing) Then
                Me.tableqryPuzzleNames.InitVars
            End If
        End If
        Me.tabletblPuzzles_Saved = CType(MyBase.Tables("tblPuzzles_Saved"),tblPuzzles_SavedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPuzzles_Saved) Is Nothing) Then
                Me.tabletblPuzzles_Saved.InitVars
            End If
        End If
        Me.tabletblHelp = CType(MyBase.Tables("tblHelp"),tblHelpDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblHelp) Is Nothing) Then
                Me.tabletblHelp.InitVars
            End If
        End If
        Me.tablesysAuthorization = CType(MyBase.Tables("sysAuthorization"),sysAuthorizationDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesysAuthorization) Is Nothing) Then
                Me.tablesysAuthorization.InitVars
            End If
        End If
        Me.relationtblPuzzlestblPuzzles_Saved = Me.Relations("tblPuzzlestblPuzzles_Saved")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "pzl_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/pzl_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblDictionary_4 = New tblDictionary_4DataTable()
        MyBase.Tables.Add(Me.tabletblDictionary_4)
        Me.tabletblDictionary_5 = New tblDictionary_5DataTable()
        MyBase.Tables.Add(Me.tabletblDictionary_5)
        Me.tabletblPuzzles = New tblPuzzlesDataTable()
        MyBase.Tables.Add(Me.tabletblPuzzles)
        Me.tableqryPuzzleNames = New qryPuzzleNamesDataTable()
        MyBase.Tables.Add(Me.tableqryPuzzleNames)
        Me.tabletblPuzzles_Saved = New tblPuzzles_SavedDataTable()
        MyBase.Tables.Add(Me.tabletblPuzzles_Saved)
        Me.tabletblHelp = New tblHelpDataTable()
        MyBase.Tables.Add(Me.tabletblHelp)
        Me.tablesysAuthorization = New sysAuthorizationDataTable()
        MyBase.Tables.Add(Me.tablesysAuthorization)
        Me.relationtblPuzzlestblPuzzles_Saved = New Global.System.Data.DataRelation("tblPuzzlestblPuzzles_Saved", New Global.System.Data.DataColumn() {Me.tabletblPuzzles.PuzzleIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPuzzles_Saved.PuzzledIDColumn}, false)
        Me.Relations.Add(Me.relationtblPuzzlestblPuzzles_Saved)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDictionary_4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDictionary_5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPuzzles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeqryPuzzleNames() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPuzzles_Saved() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblHelp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesysAuthorization() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As pzl_DataSet = New pzl_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblDictionary_4DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblDictionary_4Row)
        
        Private columnWord As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblDictionary_4"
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
        Public ReadOnly Property WordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWord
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblDictionary_4Row
            Get
                Return CType(Me.Rows(index),tblDictionary_4Row)
            End Get
        End Property
        
        Public Event tblDictionary_4RowChanging As tblDictionary_4RowChangeEventHandler
        
        Public Event tblDictionary_4RowChanged As tblDictionary_4RowChangeEventHandler
        
        Public Event tblDictionary_4RowDeleting As tblDictionary_4RowChangeEventHandler
        
        Public Event tblDictionary_4RowDeleted As tblDictionary_4RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblDictionary_4Row(ByVal row As tblDictionary_4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblDictionary_4Row(ByVal Word As String) As tblDictionary_4Row
            Dim rowtblDictionary_4Row As tblDictionary_4Row = CType(Me.NewRow,tblDictionary_4Row)
            Dim columnValuesArray() As Object = New Object() {Word}
            rowtblDictionary_4Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblDictionary_4Row)
            Return rowtblDictionary_4Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByWord(ByVal Word As String) As tblDictionary_4Row
            Return CType(Me.Rows.Find(New Object() {Word}),tblDictionary_4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblDictionary_4DataTable = CType(MyBase.Clone,tblDictionary_4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblDictionary_4DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWord = MyBase.Columns("Word")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWord = New Global.System.Data.DataColumn("Word", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWord)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWord}, true))
            Me.columnWord.AllowDBNull = false
            Me.columnWord.Unique = true
            Me.columnWord.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblDictionary_4Row() As tblDictionary_4Row
            Return CType(Me.NewRow,tblDictionary_4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDictionary_4Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDictionary_4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblDictionary_4RowChangedEvent) Is Nothing) Then
                RaiseEvent tblDictionary_4RowChanged(Me, New tblDictionary_4RowChangeEvent(CType(e.Row,tblDictionary_4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblDictionary_4RowChangingEvent) Is Nothing) Then
                RaiseEvent tblDictionary_4RowChanging(Me, New tblDictionary_4RowChangeEvent(CType(e.Row,tblDictionary_4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblDictionary_4RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblDictionary_4RowDeleted(Me, New tblDictionary_4RowChangeEvent(CType(e.Row,tblDictionary_4Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
