<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlay))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.stsMessage = New System.Windows.Forms.ToolStripStatusLabel
        Me.lstFive = New System.Windows.Forms.TextBox
        Me.TblPuzzlesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Pzl_DataSet = New StarWord.pzl_DataSet
        Me.lstFour = New System.Windows.Forms.TextBox
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl10 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl12 = New System.Windows.Forms.Label
        Me.lbl13 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl11 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.lblFourCount = New System.Windows.Forms.Label
        Me.lblFiveCount = New System.Windows.Forms.Label
        Me.btnSubmitWord = New System.Windows.Forms.Button
        Me.txtWIP = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnOpen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.btnCreate = New System.Windows.Forms.ToolStripButton
        Me.btnPrint = New System.Windows.Forms.ToolStripButton
        Me.btnDict = New System.Windows.Forms.ToolStripButton
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.HowToPlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.btnCheat = New System.Windows.Forms.ToolStripMenuItem
        Me.btnHint = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutStarWordToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TableAdapterManager = New StarWord.pzl_DataSetTableAdapters.TableAdapterManager
        Me.SysAuthorizationTableAdapter = New StarWord.pzl_DataSetTableAdapters.sysAuthorizationTableAdapter
        Me.TblDictionary_4TableAdapter = New StarWord.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter
        Me.TblPuzzlesTableAdapter = New StarWord.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter
        Me.TblDictionary_4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAvailableFour = New System.Windows.Forms.TextBox
        Me.txtAvailableFive = New System.Windows.Forms.TextBox
        Me.SysAuthorizationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblAuthorization = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutStarWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip1.SuspendLayout()
        CType(Me.TblPuzzlesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.TblDictionary_4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysAuthorizationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stsMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 455)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(780, 23)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stsMessage
        '
        Me.stsMessage.BackColor = System.Drawing.Color.Transparent
        Me.stsMessage.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stsMessage.Name = "stsMessage"
        Me.stsMessage.Size = New System.Drawing.Size(11, 18)
        Me.stsMessage.Text = " "
        '
        'lstFive
        '
        Me.lstFive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lstFive.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFive.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lstFive.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FiveFound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lstFive.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFive.Location = New System.Drawing.Point(609, 243)
        Me.lstFive.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstFive.Multiline = True
        Me.lstFive.Name = "lstFive"
        Me.lstFive.ReadOnly = True
        Me.lstFive.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lstFive.Size = New System.Drawing.Size(132, 167)
        Me.lstFive.TabIndex = 1
        Me.lstFive.TabStop = False
        Me.lstFive.Visible = False
        '
        'TblPuzzlesBindingSource
        '
        Me.TblPuzzlesBindingSource.DataMember = "tblPuzzles"
        Me.TblPuzzlesBindingSource.DataSource = Me.Pzl_DataSet
        '
        'Pzl_DataSet
        '
        Me.Pzl_DataSet.DataSetName = "pzl_DataSet"
        Me.Pzl_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lstFour
        '
        Me.lstFour.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lstFour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstFour.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.lstFour.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FourFound", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lstFour.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFour.Location = New System.Drawing.Point(441, 245)
        Me.lstFour.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstFour.Multiline = True
        Me.lstFour.Name = "lstFour"
        Me.lstFour.ReadOnly = True
        Me.lstFour.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lstFour.Size = New System.Drawing.Size(132, 165)
        Me.lstFour.TabIndex = 0
        Me.lstFour.TabStop = False
        Me.lstFour.Visible = False
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt1", True))
        Me.lbl1.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl1.Location = New System.Drawing.Point(205, 58)
        Me.lbl1.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(27, 31)
        Me.lbl1.TabIndex = 40
        Me.lbl1.Text = "A"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl1.Visible = False
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt2", True))
        Me.lbl2.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl2.Location = New System.Drawing.Point(351, 145)
        Me.lbl2.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(27, 31)
        Me.lbl2.TabIndex = 41
        Me.lbl2.Text = "B"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl2.Visible = False
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Transparent
        Me.lbl4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt4", True))
        Me.lbl4.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl4.Location = New System.Drawing.Point(162, 137)
        Me.lbl4.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(27, 31)
        Me.lbl4.TabIndex = 42
        Me.lbl4.Text = "D"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl4.Visible = False
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.Transparent
        Me.lbl5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt5", True))
        Me.lbl5.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl5.Location = New System.Drawing.Point(305, 224)
        Me.lbl5.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(27, 31)
        Me.lbl5.TabIndex = 43
        Me.lbl5.Text = "E"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl5.Visible = False
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.Transparent
        Me.lbl10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt10", True))
        Me.lbl10.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl10.Location = New System.Drawing.Point(252, 313)
        Me.lbl10.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(27, 31)
        Me.lbl10.TabIndex = 44
        Me.lbl10.Text = "J"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl10.Visible = False
        '
        'lbl9
        '
        Me.lbl9.BackColor = System.Drawing.Color.Transparent
        Me.lbl9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt9", True))
        Me.lbl9.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl9.Location = New System.Drawing.Point(107, 228)
        Me.lbl9.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(27, 31)
        Me.lbl9.TabIndex = 45
        Me.lbl9.Text = "I"
        Me.lbl9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl9.Visible = False
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.Transparent
        Me.lbl12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt12", True))
        Me.lbl12.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl12.Location = New System.Drawing.Point(59, 305)
        Me.lbl12.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(27, 31)
        Me.lbl12.TabIndex = 46
        Me.lbl12.Text = "L"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl12.Visible = False
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.Transparent
        Me.lbl13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt13", True))
        Me.lbl13.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl13.Location = New System.Drawing.Point(203, 390)
        Me.lbl13.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(27, 31)
        Me.lbl13.TabIndex = 47
        Me.lbl13.Text = "M"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl13.Visible = False
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt3", True))
        Me.lbl3.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl3.Location = New System.Drawing.Point(256, 141)
        Me.lbl3.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(27, 31)
        Me.lbl3.TabIndex = 48
        Me.lbl3.Text = "C"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl3.Visible = False
        '
        'lbl7
        '
        Me.lbl7.BackColor = System.Drawing.Color.Transparent
        Me.lbl7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt7", True))
        Me.lbl7.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl7.Location = New System.Drawing.Point(206, 224)
        Me.lbl7.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(27, 31)
        Me.lbl7.TabIndex = 49
        Me.lbl7.Text = "G"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl7.Visible = False
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.Transparent
        Me.lbl11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt11", True))
        Me.lbl11.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl11.Location = New System.Drawing.Point(157, 310)
        Me.lbl11.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(27, 31)
        Me.lbl11.TabIndex = 50
        Me.lbl11.Text = "K"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl11.Visible = False
        '
        'lbl8
        '
        Me.lbl8.BackColor = System.Drawing.Color.Transparent
        Me.lbl8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt8", True))
        Me.lbl8.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl8.Location = New System.Drawing.Point(348, 308)
        Me.lbl8.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(27, 31)
        Me.lbl8.TabIndex = 51
        Me.lbl8.Text = "H"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl8.Visible = False
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.Transparent
        Me.lbl6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "txt6", True))
        Me.lbl6.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl6.Location = New System.Drawing.Point(62, 140)
        Me.lbl6.Margin = New System.Windows.Forms.Padding(0)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(27, 31)
        Me.lbl6.TabIndex = 52
        Me.lbl6.Text = "F"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl6.Visible = False
        '
        'lblFourCount
        '
        Me.lblFourCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lblFourCount.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourCount.Location = New System.Drawing.Point(435, 421)
        Me.lblFourCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFourCount.Name = "lblFourCount"
        Me.lblFourCount.Size = New System.Drawing.Size(148, 18)
        Me.lblFourCount.TabIndex = 59
        Me.lblFourCount.Text = " "
        Me.lblFourCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFiveCount
        '
        Me.lblFiveCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lblFiveCount.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFiveCount.Location = New System.Drawing.Point(605, 421)
        Me.lblFiveCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFiveCount.Name = "lblFiveCount"
        Me.lblFiveCount.Size = New System.Drawing.Size(136, 18)
        Me.lblFiveCount.TabIndex = 60
        Me.lblFiveCount.Text = " "
        Me.lblFiveCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSubmitWord
        '
        Me.btnSubmitWord.Enabled = False
        Me.btnSubmitWord.Font = New System.Drawing.Font("Papyrus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubmitWord.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSubmitWord.Location = New System.Drawing.Point(429, 150)
        Me.btnSubmitWord.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnSubmitWord.Name = "btnSubmitWord"
        Me.btnSubmitWord.Size = New System.Drawing.Size(116, 36)
        Me.btnSubmitWord.TabIndex = 63
        Me.btnSubmitWord.Text = "Submit Word"
        Me.btnSubmitWord.UseVisualStyleBackColor = True
        Me.btnSubmitWord.Visible = False
        '
        'txtWIP
        '
        Me.txtWIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtWIP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWIP.Enabled = False
        Me.txtWIP.Font = New System.Drawing.Font("Papyrus", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWIP.ForeColor = System.Drawing.Color.Green
        Me.txtWIP.Location = New System.Drawing.Point(553, 141)
        Me.txtWIP.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtWIP.Name = "txtWIP"
        Me.txtWIP.Size = New System.Drawing.Size(169, 46)
        Me.txtWIP.TabIndex = 65
        Me.txtWIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtWIP.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Papyrus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(402, 61)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 85)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Moving from one circle to the next, locate as many 4 and 5 letter words as you ca" & _
            "n. Type your words below and hit 'Submit'."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpen, Me.ToolStripSeparator1, Me.btnCreate, Me.btnPrint, Me.btnDict, Me.ToolStripDropDownButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(780, 25)
        Me.ToolStrip1.TabIndex = 71
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnOpen
        '
        Me.btnOpen.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpen.Image = My.Resources.Resources.XPfolder_Open
        Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(64, 22)
        Me.btnOpen.Text = "&Open"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'btnCreate
        '
        Me.btnCreate.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.Image = My.Resources.Resources.document
        Me.btnCreate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(70, 22)
        Me.btnCreate.Text = "&Create"
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Image = My.Resources.Resources.printer
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(57, 22)
        Me.btnPrint.Text = "&Print"
        Me.btnPrint.Visible = False
        '
        'btnDict
        '
        Me.btnDict.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDict.Image = My.Resources.Resources.Webcontrol_Editorzone
        Me.btnDict.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDict.Name = "btnDict"
        Me.btnDict.Size = New System.Drawing.Size(124, 22)
        Me.btnDict.Text = "&Edit Dictionary"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToPlayToolStripMenuItem, Me.ToolStripSeparator4, Me.btnCheat, Me.btnHint, Me.ToolStripSeparator5, Me.AboutStarWordToolStripMenuItem1})
        Me.ToolStripDropDownButton1.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.Help
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripDropDownButton1.Text = "&Help"
        '
        'HowToPlayToolStripMenuItem
        '
        Me.HowToPlayToolStripMenuItem.Name = "HowToPlayToolStripMenuItem"
        Me.HowToPlayToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.HowToPlayToolStripMenuItem.Text = "&How to..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(181, 6)
        '
        'btnCheat
        '
        Me.btnCheat.Enabled = False
        Me.btnCheat.Name = "btnCheat"
        Me.btnCheat.Size = New System.Drawing.Size(184, 22)
        Me.btnCheat.Text = "&Cheat"
        '
        'btnHint
        '
        Me.btnHint.Enabled = False
        Me.btnHint.Name = "btnHint"
        Me.btnHint.Size = New System.Drawing.Size(184, 22)
        Me.btnHint.Text = "&Hint"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(181, 6)
        '
        'AboutStarWordToolStripMenuItem1
        '
        Me.AboutStarWordToolStripMenuItem1.Name = "AboutStarWordToolStripMenuItem1"
        Me.AboutStarWordToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.AboutStarWordToolStripMenuItem1.Text = "&About StarWord"
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.sysAuthorizationTableAdapter = Me.SysAuthorizationTableAdapter
        Me.TableAdapterManager.tblDictionary_4TableAdapter = Me.TblDictionary_4TableAdapter
        Me.TableAdapterManager.tblDictionary_5TableAdapter = Nothing
        Me.TableAdapterManager.tblHelpTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzles_SavedTableAdapter = Nothing
        Me.TableAdapterManager.tblPuzzlesTableAdapter = Me.TblPuzzlesTableAdapter
        Me.TableAdapterManager.UpdateOrder = StarWord.pzl_DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SysAuthorizationTableAdapter
        '
        Me.SysAuthorizationTableAdapter.ClearBeforeFill = True
        '
        'TblDictionary_4TableAdapter
        '
        Me.TblDictionary_4TableAdapter.ClearBeforeFill = True
        '
        'TblPuzzlesTableAdapter
        '
        Me.TblPuzzlesTableAdapter.ClearBeforeFill = True
        '
        'TblDictionary_4BindingSource
        '
        Me.TblDictionary_4BindingSource.DataMember = "tblDictionary_4"
        Me.TblDictionary_4BindingSource.DataSource = Me.Pzl_DataSet
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Papyrus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(442, 204)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 30)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "4 Ltr Words"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Papyrus", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(613, 204)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 30)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "5 Ltr Words"
        '
        'txtAvailableFour
        '
        Me.txtAvailableFour.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtAvailableFour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvailableFour.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAvailableFour.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FourLtrWords", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAvailableFour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtAvailableFour.Location = New System.Drawing.Point(342, 390)
        Me.txtAvailableFour.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAvailableFour.Multiline = True
        Me.txtAvailableFour.Name = "txtAvailableFour"
        Me.txtAvailableFour.Size = New System.Drawing.Size(36, 26)
        Me.txtAvailableFour.TabIndex = 66
        Me.txtAvailableFour.TabStop = False
        '
        'txtAvailableFive
        '
        Me.txtAvailableFive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtAvailableFive.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAvailableFive.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtAvailableFive.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblPuzzlesBindingSource, "FiveLtrWords", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtAvailableFive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.txtAvailableFive.Location = New System.Drawing.Point(394, 340)
        Me.txtAvailableFive.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAvailableFive.Name = "txtAvailableFive"
        Me.txtAvailableFive.Size = New System.Drawing.Size(13, 18)
        Me.txtAvailableFive.TabIndex = 67
        Me.txtAvailableFive.TabStop = False
        '
        'SysAuthorizationBindingSource
        '
        Me.SysAuthorizationBindingSource.DataMember = "sysAuthorization"
        Me.SysAuthorizationBindingSource.DataSource = Me.Pzl_DataSet
        '
        'lblAuthorization
        '
        Me.lblAuthorization.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SysAuthorizationBindingSource, "serno", True))
        Me.lblAuthorization.ForeColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.lblAuthorization.Location = New System.Drawing.Point(51, 69)
        Me.lblAuthorization.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAuthorization.Name = "lblAuthorization"
        Me.lblAuthorization.Size = New System.Drawing.Size(63, 18)
        Me.lblAuthorization.TabIndex = 76
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.underline_gray
        Me.PictureBox1.Location = New System.Drawing.Point(553, 182)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(169, 17)
        Me.PictureBox1.TabIndex = 75
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'picLogo
        '
        Me.picLogo.Image = My.Resources.Resources.starword_frmPlay_logo
        Me.picLogo.Location = New System.Drawing.Point(441, 61)
        Me.picLogo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(298, 142)
        Me.picLogo.TabIndex = 77
        Me.picLogo.TabStop = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(181, 6)
        '
        'AboutStarWordToolStripMenuItem
        '
        Me.AboutStarWordToolStripMenuItem.Name = "AboutStarWordToolStripMenuItem"
        Me.AboutStarWordToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AboutStarWordToolStripMenuItem.Text = "&About StarWord"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(181, 6)
        '
        'frmPlay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(780, 478)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.lblAuthorization)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtWIP)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lblFiveCount)
        Me.Controls.Add(Me.lblFourCount)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl11)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl13)
        Me.Controls.Add(Me.lbl12)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txtAvailableFive)
        Me.Controls.Add(Me.txtAvailableFour)
        Me.Controls.Add(Me.btnSubmitWord)
        Me.Controls.Add(Me.lstFive)
        Me.Controls.Add(Me.lstFour)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmPlay"
        Me.Text = "StarWord"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.TblPuzzlesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pzl_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.TblDictionary_4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysAuthorizationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lstFive As System.Windows.Forms.TextBox
    Friend WithEvents lstFour As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lblFourCount As System.Windows.Forms.Label
    Friend WithEvents lblFiveCount As System.Windows.Forms.Label
    Friend WithEvents btnSubmitWord As System.Windows.Forms.Button
    Friend WithEvents txtWIP As System.Windows.Forms.TextBox
    Friend WithEvents stsMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Pzl_DataSet As StarWord.pzl_DataSet
    Friend WithEvents TableAdapterManager As StarWord.pzl_DataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblDictionary_4TableAdapter As StarWord.pzl_DataSetTableAdapters.tblDictionary_4TableAdapter
    Friend WithEvents TblDictionary_4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblPuzzlesTableAdapter As StarWord.pzl_DataSetTableAdapters.tblPuzzlesTableAdapter
    Friend WithEvents TblPuzzlesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCreate As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HowToPlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCheat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDict As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAvailableFour As System.Windows.Forms.TextBox
    Friend WithEvents txtAvailableFive As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnHint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SysAuthorizationTableAdapter As StarWord.pzl_DataSetTableAdapters.sysAuthorizationTableAdapter
    Friend WithEvents SysAuthorizationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblAuthorization As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutStarWordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutStarWordToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
End Class
