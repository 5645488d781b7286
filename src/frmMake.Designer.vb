<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMake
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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.stsMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.Pzl_DataSet = New StarWord.pzl_DataSet()
        Me.TblPuzzlesTableAdapter = New StarWord.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter()
        Me.TblDictionary_4TableAdapter = New StarWord.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter()
        Me.TblDictionary_5TableAdapter = New StarWord.pzl_DataSetTableAdapters.tblDictionary_5TableAdapter()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.txt13 = New System.Windows.Forms.TextBox()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 478)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(440, 23)
        Me.StatusStrip1.TabIndex = 14
        '
        'stsMessage
        '
        Me.stsMessage.Name = "stsMessage"
        Me.stsMessage.Size = New System.Drawing.Size(11, 18)
        Me.stsMessage.Text = " "
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(150, 440)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(140, 28)
        Me.btnCreate.TabIndex = 13
        Me.btnCreate.Text = "Create Puzzle"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblPuzzlesTableAdapter
        '
        Me.TblPuzzlesTableAdapter.ClearBeforeFill = True
        '
        'TblDictionary_4TableAdapter
        '
        Me.TblDictionary_4TableAdapter.ClearBeforeFill = True
        '
        'TblDictionary_5TableAdapter
        '
        Me.TblDictionary_5TableAdapter.ClearBeforeFill = True
        '
        'txt1
        '
        Me.txt1.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(205, 58)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(30, 31)
        Me.txt1.TabIndex = 0
        Me.txt1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt1.MaxLength = 1
        Me.txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2
        '
        Me.txt2.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(351, 145)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(30, 31)
        Me.txt2.TabIndex = 1
        Me.txt2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt2.MaxLength = 1
        Me.txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3
        '
        Me.txt3.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(256, 141)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(30, 31)
        Me.txt3.TabIndex = 2
        Me.txt3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt3.MaxLength = 1
        Me.txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4
        '
        Me.txt4.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(162, 137)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(30, 31)
        Me.txt4.TabIndex = 3
        Me.txt4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt4.MaxLength = 1
        Me.txt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5
        '
        Me.txt5.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(305, 224)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(30, 31)
        Me.txt5.TabIndex = 4
        Me.txt5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt5.MaxLength = 1
        Me.txt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt6
        '
        Me.txt6.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(62, 140)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(30, 31)
        Me.txt6.TabIndex = 5
        Me.txt6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt6.MaxLength = 1
        Me.txt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt7
        '
        Me.txt7.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(206, 224)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(30, 31)
        Me.txt7.TabIndex = 6
        Me.txt7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt7.MaxLength = 1
        Me.txt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt8
        '
        Me.txt8.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8.Location = New System.Drawing.Point(348, 308)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(30, 31)
        Me.txt8.TabIndex = 7
        Me.txt8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt8.MaxLength = 1
        Me.txt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt9
        '
        Me.txt9.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9.Location = New System.Drawing.Point(107, 228)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(30, 31)
        Me.txt9.TabIndex = 8
        Me.txt9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt9.MaxLength = 1
        Me.txt9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt10
        '
        Me.txt10.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10.Location = New System.Drawing.Point(252, 313)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(30, 31)
        Me.txt10.TabIndex = 9
        Me.txt10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt10.MaxLength = 1
        Me.txt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt11
        '
        Me.txt11.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11.Location = New System.Drawing.Point(157, 310)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(30, 31)
        Me.txt11.TabIndex = 10
        Me.txt11.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt11.MaxLength = 1
        Me.txt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt12
        '
        Me.txt12.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12.Location = New System.Drawing.Point(59, 305)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(30, 31)
        Me.txt12.TabIndex = 11
        Me.txt12.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt12.MaxLength = 1
        Me.txt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt13
        '
        Me.txt13.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13.Location = New System.Drawing.Point(203, 390)
        Me.txt13.Name = "txt13"
        Me.txt13.Size = New System.Drawing.Size(30, 31)
        Me.txt13.TabIndex = 12
        Me.txt13.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt13.MaxLength = 1
        Me.txt13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmMake
        '
        Me.AcceptButton = Me.btnCreate
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 501)
        Me.Controls.Add(Me.txt13)
        Me.Controls.Add(Me.txt12)
        Me.Controls.Add(Me.txt11)
        Me.Controls.Add(Me.txt10)
        Me.Controls.Add(Me.txt9)
        Me.Controls.Add(Me.txt8)
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "frmMake"
        Me.Text = "Create a Puzzle"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stsMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents Pzl_DataSet As StarWord.pzl_DataSet
    Friend WithEvents TblPuzzlesTableAdapter As StarWord.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter
    Friend WithEvents TblDictionary_4TableAdapter As StarWord.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter
    Friend WithEvents TblDictionary_5TableAdapter As StarWord.pzl_DataSetTableAdapters.tblDictionary_5TableAdapter
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents txt13 As System.Windows.Forms.TextBox
End Class
