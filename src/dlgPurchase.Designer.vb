<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgPurchase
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
        Me.components = New System.ComponentModel.Container
        Me.linkActivate = New System.Windows.Forms.LinkLabel
        Me.linkTrial = New System.Windows.Forms.LinkLabel
        Me.linkPurchase = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSerNoOne = New System.Windows.Forms.TextBox
        Me.txtSerNoTwo = New System.Windows.Forms.TextBox
        Me.lblSerNo2 = New System.Windows.Forms.Label
        Me.lblSerNo = New System.Windows.Forms.Label
        Me.btnActivate = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblSerNo3 = New System.Windows.Forms.Label
        Me.Pzl_DataSet = New StarWord.pzl_DataSet
        Me.SysAuthorizationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysAuthorizationTableAdapter = New StarWord.pzl_DataSetTableAdapters.sysAuthorizationTableAdapter
        Me.TableAdapterManager = New StarWord.pzl_DataSetTableAdapters.TableAdapterManager
        Me.hidSerNo = New System.Windows.Forms.Label
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysAuthorizationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'linkActivate
        '
        Me.linkActivate.AutoSize = True
        Me.linkActivate.BackColor = System.Drawing.Color.Transparent
        Me.linkActivate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkActivate.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkActivate.Location = New System.Drawing.Point(70, 279)
        Me.linkActivate.Name = "linkActivate"
        Me.linkActivate.Size = New System.Drawing.Size(313, 20)
        Me.linkActivate.TabIndex = 0
        Me.linkActivate.TabStop = True
        Me.linkActivate.Text = "I have a serial number to activate StarWord"
        '
        'linkTrial
        '
        Me.linkTrial.AutoSize = True
        Me.linkTrial.BackColor = System.Drawing.Color.Transparent
        Me.linkTrial.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkTrial.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkTrial.Location = New System.Drawing.Point(98, 310)
        Me.linkTrial.Name = "linkTrial"
        Me.linkTrial.Size = New System.Drawing.Size(246, 20)
        Me.linkTrial.TabIndex = 1
        Me.linkTrial.TabStop = True
        Me.linkTrial.Text = "I'll continue to use the trial version"
        '
        'linkPurchase
        '
        Me.linkPurchase.AutoSize = True
        Me.linkPurchase.BackColor = System.Drawing.Color.Transparent
        Me.linkPurchase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkPurchase.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.linkPurchase.Location = New System.Drawing.Point(97, 249)
        Me.linkPurchase.Name = "linkPurchase"
        Me.linkPurchase.Size = New System.Drawing.Size(246, 20)
        Me.linkPurchase.TabIndex = 2
        Me.linkPurchase.TabStop = True
        Me.linkPurchase.Text = "I would like to purchase StarWord"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(72, 186)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 43)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "You haven't yet purchased the full version! Would you like to do so now? Only $9." & _
            "99!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSerNoOne
        '
        Me.txtSerNoOne.Location = New System.Drawing.Point(154, 279)
        Me.txtSerNoOne.Name = "txtSerNoOne"
        Me.txtSerNoOne.Size = New System.Drawing.Size(52, 20)
        Me.txtSerNoOne.TabIndex = 4
        Me.txtSerNoOne.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerNoOne.Visible = False
        '
        'txtSerNoTwo
        '
        Me.txtSerNoTwo.Location = New System.Drawing.Point(226, 279)
        Me.txtSerNoTwo.Name = "txtSerNoTwo"
        Me.txtSerNoTwo.Size = New System.Drawing.Size(52, 20)
        Me.txtSerNoTwo.TabIndex = 5
        Me.txtSerNoTwo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSerNoTwo.Visible = False
        '
        'lblSerNo2
        '
        Me.lblSerNo2.AutoSize = True
        Me.lblSerNo2.BackColor = System.Drawing.Color.Transparent
        Me.lblSerNo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerNo2.Location = New System.Drawing.Point(209, 278)
        Me.lblSerNo2.Name = "lblSerNo2"
        Me.lblSerNo2.Size = New System.Drawing.Size(15, 20)
        Me.lblSerNo2.TabIndex = 6
        Me.lblSerNo2.Text = "-"
        Me.lblSerNo2.Visible = False
        '
        'lblSerNo
        '
        Me.lblSerNo.AutoSize = True
        Me.lblSerNo.BackColor = System.Drawing.Color.Transparent
        Me.lblSerNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerNo.ForeColor = System.Drawing.Color.Navy
        Me.lblSerNo.Location = New System.Drawing.Point(21, 239)
        Me.lblSerNo.Name = "lblSerNo"
        Me.lblSerNo.Size = New System.Drawing.Size(384, 16)
        Me.lblSerNo.TabIndex = 7
        Me.lblSerNo.Text = "Enter your serial number below and then hit 'Activate'..."
        Me.lblSerNo.Visible = False
        '
        'btnActivate
        '
        Me.btnActivate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivate.ForeColor = System.Drawing.Color.Green
        Me.btnActivate.Location = New System.Drawing.Point(219, 313)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(75, 23)
        Me.btnActivate.TabIndex = 8
        Me.btnActivate.Text = "Activate!"
        Me.btnActivate.UseVisualStyleBackColor = True
        Me.btnActivate.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(142, 313)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'lblSerNo3
        '
        Me.lblSerNo3.AutoSize = True
        Me.lblSerNo3.BackColor = System.Drawing.Color.Transparent
        Me.lblSerNo3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerNo3.ForeColor = System.Drawing.Color.Navy
        Me.lblSerNo3.Location = New System.Drawing.Point(132, 254)
        Me.lblSerNo3.Name = "lblSerNo3"
        Me.lblSerNo3.Size = New System.Drawing.Size(162, 13)
        Me.lblSerNo3.TabIndex = 10
        Me.lblSerNo3.Text = "(Serial Number is Case Sensitive)"
        Me.lblSerNo3.Visible = False
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SysAuthorizationBindingSource
        '
        Me.SysAuthorizationBindingSource.DataMember = "sysAuthorization"
        Me.SysAuthorizationBindingSource.DataSource = Me.Pzl_DataSet
        '
        'SysAuthorizationTableAdapter
        '
        Me.SysAuthorizationTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.sysAuthorizationTableAdapter = Me.SysAuthorizationTableAdapter
        Me.TableAdapterManager.tblDictionary_4TableAdapter = Nothing
        Me.TableAdapterManager.tblDictionary_5TableAdapter = Nothing
        Me.TableAdapterManager.tblHelpTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzles_SavedTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzlesTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = StarWord.pzl_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'hidSerNo
        '
        Me.hidSerNo.AutoSize = True
        Me.hidSerNo.BackColor = System.Drawing.Color.Transparent
        Me.hidSerNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysAuthorizationBindingSource, "serno", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.hidSerNo.ForeColor = System.Drawing.Color.Transparent
        Me.hidSerNo.Location = New System.Drawing.Point(199, 201)
        Me.hidSerNo.Name = "hidSerNo"
        Me.hidSerNo.Size = New System.Drawing.Size(39, 13)
        Me.hidSerNo.TabIndex = 11
        Me.hidSerNo.Text = "Label2"
        '
        'dlgPurchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.starword_SplashScreen
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(432, 369)
        Me.ControlBox = False
        Me.Controls.Add(Me.linkPurchase)
        Me.Controls.Add(Me.lblSerNo3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.lblSerNo)
        Me.Controls.Add(Me.lblSerNo2)
        Me.Controls.Add(Me.txtSerNoTwo)
        Me.Controls.Add(Me.txtSerNoOne)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.linkTrial)
        Me.Controls.Add(Me.linkActivate)
        Me.Controls.Add(Me.hidSerNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgPurchase"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dlgPurchase"
        Me.TopMost = True
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysAuthorizationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents linkActivate As System.Windows.Forms.LinkLabel
    Friend WithEvents linkTrial As System.Windows.Forms.LinkLabel
    Friend WithEvents linkPurchase As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSerNoOne As System.Windows.Forms.TextBox
    Friend WithEvents txtSerNoTwo As System.Windows.Forms.TextBox
    Friend WithEvents lblSerNo2 As System.Windows.Forms.Label
    Friend WithEvents lblSerNo As System.Windows.Forms.Label
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblSerNo3 As System.Windows.Forms.Label
    Friend WithEvents Pzl_DataSet As StarWord.pzl_DataSet
    Friend WithEvents SysAuthorizationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysAuthorizationTableAdapter As StarWord.pzl_DataSetTableAdapters.sysAuthorizationTableAdapter
    Friend WithEvents TableAdapterManager As StarWord.pzl_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents hidSerNo As System.Windows.Forms.Label
End Class
