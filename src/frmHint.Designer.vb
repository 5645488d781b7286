<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHint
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHint))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.hidFourHints = New System.Windows.Forms.TextBox()
        Me.hidFiveHints = New System.Windows.Forms.TextBox()
        Me.txtFourHints = New System.Windows.Forms.TextBox()
        Me.txtFiveHints = New System.Windows.Forms.TextBox()
        Me.btnAddFour = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(309, 26)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Image = Global.StarWord.My.Resources.Resources.delete
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(110, 23)
        Me.btnClose.Text = "&Close Hints"
        '
        'hidFourHints
        '
        Me.hidFourHints.Location = New System.Drawing.Point(72, 248)
        Me.hidFourHints.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.hidFourHints.Multiline = True
        Me.hidFourHints.Name = "hidFourHints"
        Me.hidFourHints.Size = New System.Drawing.Size(65, 33)
        Me.hidFourHints.TabIndex = 1
        Me.hidFourHints.TabStop = False
        '
        'hidFiveHints
        '
        Me.hidFiveHints.Location = New System.Drawing.Point(168, 273)
        Me.hidFiveHints.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.hidFiveHints.Multiline = True
        Me.hidFiveHints.Name = "hidFiveHints"
        Me.hidFiveHints.Size = New System.Drawing.Size(65, 33)
        Me.hidFiveHints.TabIndex = 2
        Me.hidFiveHints.TabStop = False
        '
        'txtFourHints
        '
        Me.txtFourHints.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFourHints.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFourHints.Location = New System.Drawing.Point(36, 89)
        Me.txtFourHints.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFourHints.Multiline = True
        Me.txtFourHints.Name = "txtFourHints"
        Me.txtFourHints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFourHints.Size = New System.Drawing.Size(101, 321)
        Me.txtFourHints.TabIndex = 4
        Me.txtFourHints.TabStop = False
        Me.txtFourHints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFiveHints
        '
        Me.txtFiveHints.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFiveHints.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiveHints.Location = New System.Drawing.Point(157, 89)
        Me.txtFiveHints.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFiveHints.Multiline = True
        Me.txtFiveHints.Name = "txtFiveHints"
        Me.txtFiveHints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFiveHints.Size = New System.Drawing.Size(109, 321)
        Me.txtFiveHints.TabIndex = 5
        Me.txtFiveHints.TabStop = False
        Me.txtFiveHints.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAddFour
        '
        Me.btnAddFour.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAddFour.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddFour.Location = New System.Drawing.Point(45, 427)
        Me.btnAddFour.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnAddFour.Name = "btnAddFour"
        Me.btnAddFour.Size = New System.Drawing.Size(221, 26)
        Me.btnAddFour.TabIndex = 6
        Me.btnAddFour.Text = "Show Another Letter"
        Me.btnAddFour.UseVisualStyleBackColor = True
        '
        'frmHint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(309, 487)
        Me.Controls.Add(Me.btnAddFour)
        Me.Controls.Add(Me.txtFiveHints)
        Me.Controls.Add(Me.txtFourHints)
        Me.Controls.Add(Me.hidFiveHints)
        Me.Controls.Add(Me.hidFourHints)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHint"
        Me.Text = "Hints"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents hidFourHints As System.Windows.Forms.TextBox
    Friend WithEvents hidFiveHints As System.Windows.Forms.TextBox
    Friend WithEvents txtFourHints As System.Windows.Forms.TextBox
    Friend WithEvents txtFiveHints As System.Windows.Forms.TextBox
    Friend WithEvents btnAddFour As System.Windows.Forms.Button
End Class
