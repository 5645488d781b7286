<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpen))
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QryPuzzleNamesDataGridView = New System.Windows.Forms.DataGridView()
        Me.PuzzleIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PzlNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Txt13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FourLtrCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FiveLtrCount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FourFound = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FiveFound = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QryPuzzleNamesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pzl_DataSet = New StarWord.pzl_DataSet()
        Me.TblPuzzlesDataGridView = New System.Windows.Forms.DataGridView()
        Me.PuzzleIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FourFoundDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FiveFoundDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblPuzzlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New StarWord.pzl_DataSetTableAdapters.TableAdapterManager()
        Me.TblPuzzles_SavedTableAdapter = New StarWord.pzl_DataSetTableAdapters.tblPuzzles_SavedTableAdapter()
        Me.TblPuzzlesTableAdapter = New StarWord.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter()
        Me.QryPuzzleNamesTableAdapter = New StarWord.pzl_DataSetTableAdapters.qryPuzzleNamesTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnOpen = New System.Windows.Forms.ToolStripButton()
        Me.btnClear = New System.Windows.Forms.ToolStripButton()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.lblFourCount = New System.Windows.Forms.Label()
        Me.lblFiveCount = New System.Windows.Forms.Label()
        CType(Me.QryPuzzleNamesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryPuzzleNamesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPuzzlesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblPuzzlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PuzzleID"
        Me.DataGridViewTextBoxColumn3.HeaderText = "PuzzleID"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PzlName"
        Me.DataGridViewTextBoxColumn4.HeaderText = "PzlName"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'QryPuzzleNamesDataGridView
        '
        Me.QryPuzzleNamesDataGridView.AllowUserToAddRows = False
        Me.QryPuzzleNamesDataGridView.AllowUserToDeleteRows = False
        Me.QryPuzzleNamesDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.QryPuzzleNamesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.QryPuzzleNamesDataGridView.AutoGenerateColumns = False
        Me.QryPuzzleNamesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.QryPuzzleNamesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.QryPuzzleNamesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.QryPuzzleNamesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.QryPuzzleNamesDataGridView.ColumnHeadersVisible = False
        Me.QryPuzzleNamesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PuzzleIDDataGridViewTextBoxColumn, Me.PzlNameDataGridViewTextBoxColumn, Me.Txt1DataGridViewTextBoxColumn, Me.Txt2DataGridViewTextBoxColumn, Me.Txt3DataGridViewTextBoxColumn, Me.Txt4DataGridViewTextBoxColumn, Me.Txt5DataGridViewTextBoxColumn, Me.Txt6DataGridViewTextBoxColumn, Me.Txt7DataGridViewTextBoxColumn, Me.Txt8DataGridViewTextBoxColumn, Me.Txt9DataGridViewTextBoxColumn, Me.Txt10DataGridViewTextBoxColumn, Me.Txt11DataGridViewTextBoxColumn, Me.Txt12DataGridViewTextBoxColumn, Me.Txt13DataGridViewTextBoxColumn, Me.FourLtrCount, Me.FiveLtrCount, Me.FourFound, Me.FiveFound})
        Me.QryPuzzleNamesDataGridView.DataSource = Me.QryPuzzleNamesBindingSource
        Me.QryPuzzleNamesDataGridView.Location = New System.Drawing.Point(34, 93)
        Me.QryPuzzleNamesDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.QryPuzzleNamesDataGridView.Name = "QryPuzzleNamesDataGridView"
        Me.QryPuzzleNamesDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QryPuzzleNamesDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.QryPuzzleNamesDataGridView.Size = New System.Drawing.Size(175, 235)
        Me.QryPuzzleNamesDataGridView.TabIndex = 1
        '
        'PuzzleIDDataGridViewTextBoxColumn
        '
        Me.PuzzleIDDataGridViewTextBoxColumn.DataPropertyName = "PuzzleID"
        Me.PuzzleIDDataGridViewTextBoxColumn.HeaderText = "PuzzleID"
        Me.PuzzleIDDataGridViewTextBoxColumn.Name = "PuzzleIDDataGridViewTextBoxColumn"
        Me.PuzzleIDDataGridViewTextBoxColumn.Visible = False
        '
        'PzlNameDataGridViewTextBoxColumn
        '
        Me.PzlNameDataGridViewTextBoxColumn.DataPropertyName = "PzlName"
        Me.PzlNameDataGridViewTextBoxColumn.HeaderText = "PzlName"
        Me.PzlNameDataGridViewTextBoxColumn.Name = "PzlNameDataGridViewTextBoxColumn"
        Me.PzlNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.PzlNameDataGridViewTextBoxColumn.Width = 175
        '
        'Txt1DataGridViewTextBoxColumn
        '
        Me.Txt1DataGridViewTextBoxColumn.DataPropertyName = "txt1"
        Me.Txt1DataGridViewTextBoxColumn.HeaderText = "txt1"
        Me.Txt1DataGridViewTextBoxColumn.Name = "Txt1DataGridViewTextBoxColumn"
        Me.Txt1DataGridViewTextBoxColumn.Visible = False
        '
        'Txt2DataGridViewTextBoxColumn
        '
        Me.Txt2DataGridViewTextBoxColumn.DataPropertyName = "txt2"
        Me.Txt2DataGridViewTextBoxColumn.HeaderText = "txt2"
        Me.Txt2DataGridViewTextBoxColumn.Name = "Txt2DataGridViewTextBoxColumn"
        Me.Txt2DataGridViewTextBoxColumn.Visible = False
        '
        'Txt3DataGridViewTextBoxColumn
        '
        Me.Txt3DataGridViewTextBoxColumn.DataPropertyName = "txt3"
        Me.Txt3DataGridViewTextBoxColumn.HeaderText = "txt3"
        Me.Txt3DataGridViewTextBoxColumn.Name = "Txt3DataGridViewTextBoxColumn"
        Me.Txt3DataGridViewTextBoxColumn.Visible = False
        '
        'Txt4DataGridViewTextBoxColumn
        '
        Me.Txt4DataGridViewTextBoxColumn.DataPropertyName = "txt4"
        Me.Txt4DataGridViewTextBoxColumn.HeaderText = "txt4"
        Me.Txt4DataGridViewTextBoxColumn.Name = "Txt4DataGridViewTextBoxColumn"
        Me.Txt4DataGridViewTextBoxColumn.Visible = False
        '
        'Txt5DataGridViewTextBoxColumn
        '
        Me.Txt5DataGridViewTextBoxColumn.DataPropertyName = "txt5"
        Me.Txt5DataGridViewTextBoxColumn.HeaderText = "txt5"
        Me.Txt5DataGridViewTextBoxColumn.Name = "Txt5DataGridViewTextBoxColumn"
        Me.Txt5DataGridViewTextBoxColumn.Visible = False
        '
        'Txt6DataGridViewTextBoxColumn
        '
        Me.Txt6DataGridViewTextBoxColumn.DataPropertyName = "txt6"
        Me.Txt6DataGridViewTextBoxColumn.HeaderText = "txt6"
        Me.Txt6DataGridViewTextBoxColumn.Name = "Txt6DataGridViewTextBoxColumn"
        Me.Txt6DataGridViewTextBoxColumn.Visible = False
        '
        'Txt7DataGridViewTextBoxColumn
        '
        Me.Txt7DataGridViewTextBoxColumn.DataPropertyName = "txt7"
        Me.Txt7DataGridViewTextBoxColumn.HeaderText = "txt7"
        Me.Txt7DataGridViewTextBoxColumn.Name = "Txt7DataGridViewTextBoxColumn"
        Me.Txt7DataGridViewTextBoxColumn.Visible = False
        '
        'Txt8DataGridViewTextBoxColumn
        '
        Me.Txt8DataGridViewTextBoxColumn.DataPropertyName = "txt8"
        Me.Txt8DataGridViewTextBoxColumn.HeaderText = "txt8"
        Me.Txt8DataGridViewTextBoxColumn.Name = "Txt8DataGridViewTextBoxColumn"
        Me.Txt8DataGridViewTextBoxColumn.Visible = False
        '
        'Txt9DataGridViewTextBoxColumn
        '
        Me.Txt9DataGridViewTextBoxColumn.DataPropertyName = "txt9"
        Me.Txt9DataGridViewTextBoxColumn.HeaderText = "txt9"
        Me.Txt9DataGridViewTextBoxColumn.Name = "Txt9DataGridViewTextBoxColumn"
        Me.Txt9DataGridViewTextBoxColumn.Visible = False
        '
        'Txt10DataGridViewTextBoxColumn
        '
        Me.Txt10DataGridViewTextBoxColumn.DataPropertyName = "txt10"
        Me.Txt10DataGridViewTextBoxColumn.HeaderText = "txt10"
        Me.Txt10DataGridViewTextBoxColumn.Name = "Txt10DataGridViewTextBoxColumn"
        Me.Txt10DataGridViewTextBoxColumn.Visible = False
        '
        'Txt11DataGridViewTextBoxColumn
        '
        Me.Txt11DataGridViewTextBoxColumn.DataPropertyName = "txt11"
        Me.Txt11DataGridViewTextBoxColumn.HeaderText = "txt11"
        Me.Txt11DataGridViewTextBoxColumn.Name = "Txt11DataGridViewTextBoxColumn"
        Me.Txt11DataGridViewTextBoxColumn.Visible = False
        '
        'Txt12DataGridViewTextBoxColumn
        '
        Me.Txt12DataGridViewTextBoxColumn.DataPropertyName = "txt12"
        Me.Txt12DataGridViewTextBoxColumn.HeaderText = "txt12"
        Me.Txt12DataGridViewTextBoxColumn.Name = "Txt12DataGridViewTextBoxColumn"
        Me.Txt12DataGridViewTextBoxColumn.Visible = False
        '
        'Txt13DataGridViewTextBoxColumn
        '
        Me.Txt13DataGridViewTextBoxColumn.DataPropertyName = "txt13"
        Me.Txt13DataGridViewTextBoxColumn.HeaderText = "txt13"
        Me.Txt13DataGridViewTextBoxColumn.Name = "Txt13DataGridViewTextBoxColumn"
        Me.Txt13DataGridViewTextBoxColumn.Visible = False
        '
        'FourLtrCount
        '
        Me.FourLtrCount.DataPropertyName = "FourLtrCount"
        Me.FourLtrCount.HeaderText = "FourLtrCount"
        Me.FourLtrCount.Name = "FourLtrCount"
        Me.FourLtrCount.Visible = False
        '
        'FiveLtrCount
        '
        Me.FiveLtrCount.DataPropertyName = "FiveLtrCount"
        Me.FiveLtrCount.HeaderText = "FiveLtrCount"
        Me.FiveLtrCount.Name = "FiveLtrCount"
        Me.FiveLtrCount.Visible = False
        '
        'FourFound
        '
        Me.FourFound.DataPropertyName = "FourFound"
        Me.FourFound.HeaderText = "FourFound"
        Me.FourFound.Name = "FourFound"
        Me.FourFound.Visible = False
        '
        'FiveFound
        '
        Me.FiveFound.DataPropertyName = "FiveFound"
        Me.FiveFound.HeaderText = "FiveFound"
        Me.FiveFound.Name = "FiveFound"
        Me.FiveFound.Visible = False
        '
        'QryPuzzleNamesBindingSource
        '
        Me.QryPuzzleNamesBindingSource.DataMember = "qryPuzzleNames"
        Me.QryPuzzleNamesBindingSource.DataSource = Me.Pzl_DataSet
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPuzzlesDataGridView
        '
        Me.TblPuzzlesDataGridView.AllowUserToAddRows = False
        Me.TblPuzzlesDataGridView.AllowUserToDeleteRows = False
        Me.TblPuzzlesDataGridView.AutoGenerateColumns = False
        Me.TblPuzzlesDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblPuzzlesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblPuzzlesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TblPuzzlesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblPuzzlesDataGridView.ColumnHeadersVisible = False
        Me.TblPuzzlesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PuzzleIDDataGridViewTextBoxColumn1, Me.FourFoundDataGridViewTextBoxColumn, Me.FiveFoundDataGridViewTextBoxColumn})
        Me.TblPuzzlesDataGridView.DataSource = Me.QryPuzzleNamesBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblPuzzlesDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.TblPuzzlesDataGridView.Enabled = False
        Me.TblPuzzlesDataGridView.Location = New System.Drawing.Point(249, 114)
        Me.TblPuzzlesDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.TblPuzzlesDataGridView.Name = "TblPuzzlesDataGridView"
        Me.TblPuzzlesDataGridView.ReadOnly = True
        Me.TblPuzzlesDataGridView.RowHeadersVisible = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        Me.TblPuzzlesDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.TblPuzzlesDataGridView.RowTemplate.Height = 180
        Me.TblPuzzlesDataGridView.RowTemplate.ReadOnly = True
        Me.TblPuzzlesDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TblPuzzlesDataGridView.Size = New System.Drawing.Size(441, 190)
        Me.TblPuzzlesDataGridView.TabIndex = 1
        '
        'PuzzleIDDataGridViewTextBoxColumn1
        '
        Me.PuzzleIDDataGridViewTextBoxColumn1.DataPropertyName = "PuzzleID"
        Me.PuzzleIDDataGridViewTextBoxColumn1.HeaderText = "PuzzleID"
        Me.PuzzleIDDataGridViewTextBoxColumn1.Name = "PuzzleIDDataGridViewTextBoxColumn1"
        Me.PuzzleIDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PuzzleIDDataGridViewTextBoxColumn1.Visible = False
        '
        'FourFoundDataGridViewTextBoxColumn
        '
        Me.FourFoundDataGridViewTextBoxColumn.DataPropertyName = "FourFound"
        Me.FourFoundDataGridViewTextBoxColumn.HeaderText = "FourFound"
        Me.FourFoundDataGridViewTextBoxColumn.Name = "FourFoundDataGridViewTextBoxColumn"
        Me.FourFoundDataGridViewTextBoxColumn.ReadOnly = True
        Me.FourFoundDataGridViewTextBoxColumn.Width = 220
        '
        'FiveFoundDataGridViewTextBoxColumn
        '
        Me.FiveFoundDataGridViewTextBoxColumn.DataPropertyName = "FiveFound"
        Me.FiveFoundDataGridViewTextBoxColumn.HeaderText = "FiveFound"
        Me.FiveFoundDataGridViewTextBoxColumn.Name = "FiveFoundDataGridViewTextBoxColumn"
        Me.FiveFoundDataGridViewTextBoxColumn.ReadOnly = True
        Me.FiveFoundDataGridViewTextBoxColumn.Width = 200
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryPuzzleNamesBindingSource, "FiveFound", True))
        Me.TextBox2.Location = New System.Drawing.Point(560, 215)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(27, 25)
        Me.TextBox2.TabIndex = 9
        Me.TextBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QryPuzzleNamesBindingSource, "FourFound", True))
        Me.TextBox1.Location = New System.Drawing.Point(560, 179)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(27, 25)
        Me.TextBox1.TabIndex = 8
        Me.TextBox1.TabStop = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "PuzzleID"
        Me.DataGridViewTextBoxColumn5.HeaderText = "PuzzleID"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 5
        '
        'txt1
        '
        Me.txt1.DataPropertyName = "txt1"
        Me.txt1.HeaderText = "txt1"
        Me.txt1.Name = "txt1"
        Me.txt1.Visible = False
        '
        'txt2
        '
        Me.txt2.DataPropertyName = "txt2"
        Me.txt2.HeaderText = "txt2"
        Me.txt2.Name = "txt2"
        Me.txt2.Visible = False
        '
        'txt3
        '
        Me.txt3.DataPropertyName = "txt3"
        Me.txt3.HeaderText = "txt3"
        Me.txt3.Name = "txt3"
        Me.txt3.Visible = False
        '
        'txt4
        '
        Me.txt4.DataPropertyName = "txt4"
        Me.txt4.HeaderText = "txt4"
        Me.txt4.Name = "txt4"
        Me.txt4.Visible = False
        '
        'txt5
        '
        Me.txt5.DataPropertyName = "txt5"
        Me.txt5.HeaderText = "txt5"
        Me.txt5.Name = "txt5"
        Me.txt5.Visible = False
        '
        'txt6
        '
        Me.txt6.DataPropertyName = "txt6"
        Me.txt6.HeaderText = "txt6"
        Me.txt6.Name = "txt6"
        Me.txt6.Visible = False
        '
        'txt7
        '
        Me.txt7.DataPropertyName = "txt7"
        Me.txt7.HeaderText = "txt7"
        Me.txt7.Name = "txt7"
        Me.txt7.Visible = False
        '
        'txt8
        '
        Me.txt8.DataPropertyName = "txt8"
        Me.txt8.HeaderText = "txt8"
        Me.txt8.Name = "txt8"
        Me.txt8.Visible = False
        '
        'txt9
        '
        Me.txt9.DataPropertyName = "txt9"
        Me.txt9.HeaderText = "txt9"
        Me.txt9.Name = "txt9"
        Me.txt9.Visible = False
        '
        'txt10
        '
        Me.txt10.DataPropertyName = "txt10"
        Me.txt10.HeaderText = "txt10"
        Me.txt10.Name = "txt10"
        Me.txt10.Visible = False
        '
        'txt11
        '
        Me.txt11.DataPropertyName = "txt11"
        Me.txt11.HeaderText = "txt11"
        Me.txt11.Name = "txt11"
        Me.txt11.Visible = False
        '
        'txt12
        '
        Me.txt12.DataPropertyName = "txt12"
        Me.txt12.HeaderText = "txt12"
        Me.txt12.Name = "txt12"
        Me.txt12.Visible = False
        '
        'txt13
        '
        Me.txt13.DataPropertyName = "txt13"
        Me.txt13.HeaderText = "txt13"
        Me.txt13.Name = "txt13"
        Me.txt13.Visible = False
        '
        'TblPuzzlesBindingSource
        '
        Me.TblPuzzlesBindingSource.DataMember = "tblPuzzles"
        Me.TblPuzzlesBindingSource.DataSource = Me.Pzl_DataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.sysAuthorizationTableAdapter = Nothing
        Me.TableAdapterManager.tblDictionary_4TableAdapter = Nothing
        Me.TableAdapterManager.tblDictionary_5TableAdapter = Nothing
        Me.TableAdapterManager.tblHelpTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzles_SavedTableAdapter = Me.TblPuzzles_SavedTableAdapter
        Me.TableAdapterManager.tblPuzzlesTableAdapter = Me.TblPuzzlesTableAdapter
        Me.TableAdapterManager.UpdateOrder = StarWord.pzl_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblPuzzles_SavedTableAdapter
        '
        Me.TblPuzzles_SavedTableAdapter.ClearBeforeFill = True
        '
        'TblPuzzlesTableAdapter
        '
        Me.TblPuzzlesTableAdapter.ClearBeforeFill = True
        '
        'QryPuzzleNamesTableAdapter
        '
        Me.QryPuzzleNamesTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpen, Me.btnClear, Me.btnDelete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(726, 26)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnOpen
        '
        Me.btnOpen.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.Image = My.Resources.Resources.XPfolder_Open
        Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(110, 23)
        Me.btnOpen.Text = "&Open Puzzle"
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Image = My.Resources.Resources.RolledBack
        Me.btnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(127, 23)
        Me.btnClear.Text = "&Clear Progress"
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = My.Resources.Resources.delete
        Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(119, 23)
        Me.btnDelete.Text = "&Delete Puzzle"
        '
        'lblFourCount
        '
        Me.lblFourCount.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourCount.Location = New System.Drawing.Point(245, 317)
        Me.lblFourCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFourCount.Name = "lblFourCount"
        Me.lblFourCount.Size = New System.Drawing.Size(217, 20)
        Me.lblFourCount.TabIndex = 10
        Me.lblFourCount.Text = " "
        '
        'lblFiveCount
        '
        Me.lblFiveCount.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiveCount.Location = New System.Drawing.Point(480, 317)
        Me.lblFiveCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFiveCount.Name = "lblFiveCount"
        Me.lblFiveCount.Size = New System.Drawing.Size(210, 20)
        Me.lblFiveCount.TabIndex = 11
        Me.lblFiveCount.Text = " "
        '
        'frmOpen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(726, 371)
        Me.Controls.Add(Me.lblFiveCount)
        Me.Controls.Add(Me.lblFourCount)
        Me.Controls.Add(Me.QryPuzzleNamesDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TblPuzzlesDataGridView)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmOpen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Open Puzzle"
        CType(Me.QryPuzzleNamesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryPuzzleNamesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPuzzlesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblPuzzlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pzl_DataSet As StarWord.pzl_DataSet
    Friend WithEvents TableAdapterManager As StarWord.pzl_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QryPuzzleNamesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryPuzzleNamesTableAdapter As StarWord.pzl_DataSetTableAdapters.qryPuzzleNamesTableAdapter
    Friend WithEvents QryPuzzleNamesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblPuzzlesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LtrWordsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LtrWordsDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LtrCountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LtrCountDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblPuzzlesTableAdapter As StarWord.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter
    Friend WithEvents TblPuzzlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PuzzleIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PzlNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Txt13DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourLtrCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FiveLtrCount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourFound As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FiveFound As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblPuzzles_SavedTableAdapter As StarWord.pzl_DataSetTableAdapters.tblPuzzles_SavedTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents lblFourCount As System.Windows.Forms.Label
    Friend WithEvents lblFiveCount As System.Windows.Forms.Label
    Friend WithEvents PuzzleIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourFoundDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FiveFoundDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
