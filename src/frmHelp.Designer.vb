<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
        Me.Pzl_DataSet = New StarWord.pzl_DataSet()
        Me.TblHelpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblHelpTableAdapter = New StarWord.pzl_DataSetTableAdapters.tblHelpTableAdapter()
        Me.lstTopic = New System.Windows.Forms.ListBox()
        Me.txtDetail = New System.Windows.Forms.TextBox()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblHelpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblHelpBindingSource
        '
        Me.TblHelpBindingSource.DataMember = "tblHelp"
        Me.TblHelpBindingSource.DataSource = Me.Pzl_DataSet
        '
        'TblHelpTableAdapter
        '
        Me.TblHelpTableAdapter.ClearBeforeFill = True
        '
        'lstTopic
        '
        Me.lstTopic.DataSource = Me.TblHelpBindingSource
        Me.lstTopic.DisplayMember = "Topic"
        Me.lstTopic.Location = New System.Drawing.Point(12, 12)
        Me.lstTopic.Name = "lstTopic"
        Me.lstTopic.Size = New System.Drawing.Size(170, 310)
        Me.lstTopic.TabIndex = 0
        '
        'txtDetail
        '
        Me.txtDetail.BackColor = System.Drawing.Color.White
        Me.txtDetail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblHelpBindingSource, "Detail", True))
        Me.txtDetail.Location = New System.Drawing.Point(195, 12)
        Me.txtDetail.Multiline = True
        Me.txtDetail.Name = "txtDetail"
        Me.txtDetail.ReadOnly = True
        Me.txtDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDetail.Size = New System.Drawing.Size(320, 310)
        Me.txtDetail.TabIndex = 1
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(527, 334)
        Me.Controls.Add(Me.txtDetail)
        Me.Controls.Add(Me.lstTopic)
        Me.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "frmHelp"
        Me.Text = "How to..."
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblHelpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pzl_DataSet As StarWord.pzl_DataSet
    Friend WithEvents TblHelpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblHelpTableAdapter As StarWord.pzl_DataSetTableAdapters.tblHelpTableAdapter
    Friend WithEvents lstTopic As System.Windows.Forms.ListBox
    Friend WithEvents txtDetail As System.Windows.Forms.TextBox
End Class
