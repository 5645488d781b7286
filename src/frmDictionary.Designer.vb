<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDictionary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDictionary))
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtDelete = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.txtAdd = New System.Windows.Forms.TextBox()
        Me.TblDictionary_4DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblDictionary_4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pzl_DataSet = New StarWord.pzl_DataSet()
        Me.TblDictionary_5DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblDictionary_5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.stsMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TblDictionary_4TableAdapter = New StarWord.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter()
        Me.TableAdapterManager = New StarWord.pzl_DataSetTableAdapters.TableAdapterManager()
        Me.TblDictionary_5TableAdapter = New StarWord.pzl_DataSetTableAdapters.tblDictionary_5TableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        CType(Me.TblDictionary_4DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_5DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDictionary_5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(539, 388)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(100, 37)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'txtDelete
        '
        Me.txtDelete.BackColor = System.Drawing.Color.White
        Me.txtDelete.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDelete.Font = New System.Drawing.Font("Papyrus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDelete.Location = New System.Drawing.Point(500, 348)
        Me.txtDelete.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtDelete.Name = "txtDelete"
        Me.txtDelete.ReadOnly = True
        Me.txtDelete.Size = New System.Drawing.Size(139, 26)
        Me.txtDelete.TabIndex = 2
        Me.txtDelete.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(539, 166)
        Me.btnAdd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(100, 37)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'txtAdd
        '
        Me.txtAdd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAdd.Font = New System.Drawing.Font("Papyrus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdd.Location = New System.Drawing.Point(500, 125)
        Me.txtAdd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAdd.Name = "txtAdd"
        Me.txtAdd.Size = New System.Drawing.Size(139, 26)
        Me.txtAdd.TabIndex = 0
        Me.txtAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TblDictionary_4DataGridView
        '
        Me.TblDictionary_4DataGridView.AllowUserToAddRows = False
        Me.TblDictionary_4DataGridView.AllowUserToDeleteRows = False
        Me.TblDictionary_4DataGridView.AllowUserToResizeColumns = False
        Me.TblDictionary_4DataGridView.AllowUserToResizeRows = False
        Me.TblDictionary_4DataGridView.AutoGenerateColumns = False
        Me.TblDictionary_4DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblDictionary_4DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblDictionary_4DataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TblDictionary_4DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblDictionary_4DataGridView.ColumnHeadersVisible = False
        Me.TblDictionary_4DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.TblDictionary_4DataGridView.DataSource = Me.TblDictionary_4BindingSource
        Me.TblDictionary_4DataGridView.Location = New System.Drawing.Point(37, 92)
        Me.TblDictionary_4DataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TblDictionary_4DataGridView.Name = "TblDictionary_4DataGridView"
        Me.TblDictionary_4DataGridView.ReadOnly = True
        Me.TblDictionary_4DataGridView.RowHeadersVisible = False
        Me.TblDictionary_4DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblDictionary_4DataGridView.Size = New System.Drawing.Size(137, 352)
        Me.TblDictionary_4DataGridView.TabIndex = 8
        Me.TblDictionary_4DataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Word"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Word"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TblDictionary_4BindingSource
        '
        Me.TblDictionary_4BindingSource.DataMember = "tblDictionary_4"
        Me.TblDictionary_4BindingSource.DataSource = Me.Pzl_DataSet
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblDictionary_5DataGridView
        '
        Me.TblDictionary_5DataGridView.AllowUserToAddRows = False
        Me.TblDictionary_5DataGridView.AllowUserToDeleteRows = False
        Me.TblDictionary_5DataGridView.AllowUserToOrderColumns = True
        Me.TblDictionary_5DataGridView.AllowUserToResizeColumns = False
        Me.TblDictionary_5DataGridView.AllowUserToResizeRows = False
        Me.TblDictionary_5DataGridView.AutoGenerateColumns = False
        Me.TblDictionary_5DataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblDictionary_5DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblDictionary_5DataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TblDictionary_5DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TblDictionary_5DataGridView.ColumnHeadersVisible = False
        Me.TblDictionary_5DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.TblDictionary_5DataGridView.DataSource = Me.TblDictionary_5BindingSource
        Me.TblDictionary_5DataGridView.Location = New System.Drawing.Point(193, 92)
        Me.TblDictionary_5DataGridView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TblDictionary_5DataGridView.Name = "TblDictionary_5DataGridView"
        Me.TblDictionary_5DataGridView.ReadOnly = True
        Me.TblDictionary_5DataGridView.RowHeadersVisible = False
        Me.TblDictionary_5DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TblDictionary_5DataGridView.Size = New System.Drawing.Size(132, 352)
        Me.TblDictionary_5DataGridView.TabIndex = 10
        Me.TblDictionary_5DataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Word"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Word"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TblDictionary_5BindingSource
        '
        Me.TblDictionary_5BindingSource.DataMember = "tblDictionary_5"
        Me.TblDictionary_5BindingSource.DataSource = Me.Pzl_DataSet
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 490)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(690, 23)
        Me.StatusStrip1.TabIndex = 11
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsMessage
        '
        Me.stsMessage.BackColor = System.Drawing.Color.Transparent
        Me.stsMessage.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.stsMessage.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stsMessage.Name = "stsMessage"
        Me.stsMessage.Size = New System.Drawing.Size(11, 18)
        Me.stsMessage.Text = " "
        '
        'TblDictionary_4TableAdapter
        '
        Me.TblDictionary_4TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.sysAuthorizationTableAdapter = Nothing
        Me.TableAdapterManager.tblDictionary_4TableAdapter = Me.TblDictionary_4TableAdapter
        Me.TableAdapterManager.tblDictionary_5TableAdapter = Me.TblDictionary_5TableAdapter
        Me.TableAdapterManager.tblHelpTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzles_SavedTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = StarWord.pzl_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TblDictionary_5TableAdapter
        '
        Me.TblDictionary_5TableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(690, 26)
        Me.ToolStrip1.TabIndex = 12
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = My.Resources.Resources.delete
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(144, 23)
        Me.btnClose.Text = "&Close Dictionary"
        '
        'frmDictionary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.starword_frmDict
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(690, 513)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.txtDelete)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TblDictionary_5DataGridView)
        Me.Controls.Add(Me.TblDictionary_4DataGridView)
        Me.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "frmDictionary"
        Me.Text = "Dictionary Edit"
        CType(Me.TblDictionary_4DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_5DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDictionary_5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pzl_DataSet As StarWord.pzl_DataSet
    Friend WithEvents TblDictionary_4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDictionary_4TableAdapter As StarWord.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter
    Friend WithEvents TableAdapterManager As StarWord.pzl_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents txtDelete As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtAdd As System.Windows.Forms.TextBox
    Friend WithEvents TblDictionary_4DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblDictionary_5TableAdapter As StarWord.pzl_DataSetTableAdapters.tblDictionary_5TableAdapter
    Friend WithEvents TblDictionary_5DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblDictionary_5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stsMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
End Class
