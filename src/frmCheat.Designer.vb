<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheat))
        Me.lstFive = New System.Windows.Forms.TextBox
        Me.lstFour = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lstFive
        '
        Me.lstFive.BackColor = System.Drawing.Color.White
        Me.lstFive.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFive.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lstFive.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFive.Location = New System.Drawing.Point(260, 97)
        Me.lstFive.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstFive.Multiline = True
        Me.lstFive.Name = "lstFive"
        Me.lstFive.ReadOnly = True
        Me.lstFive.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lstFive.Size = New System.Drawing.Size(208, 197)
        Me.lstFive.TabIndex = 1
        Me.lstFive.TabStop = False
        '
        'lstFour
        '
        Me.lstFour.BackColor = System.Drawing.Color.White
        Me.lstFour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFour.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lstFour.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFour.Location = New System.Drawing.Point(35, 97)
        Me.lstFour.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstFour.Multiline = True
        Me.lstFour.Name = "lstFour"
        Me.lstFour.ReadOnly = True
        Me.lstFour.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lstFour.Size = New System.Drawing.Size(210, 197)
        Me.lstFour.TabIndex = 0
        Me.lstFour.TabStop = False
        '
        'frmCheat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.starword_frmCheat
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(501, 352)
        Me.Controls.Add(Me.lstFour)
        Me.Controls.Add(Me.lstFive)
        Me.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "frmCheat"
        Me.Text = "Cheater!!!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstFive As System.Windows.Forms.TextBox
    Friend WithEvents lstFour As System.Windows.Forms.TextBox
End Class
