Partial Class prntsetting
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prntsetting))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.paytoY = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.paytoX = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.amnttxtY = New System.Windows.Forms.NumericUpDown()
        Me.amnttxtX = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dateY = New System.Windows.Forms.NumericUpDown()
        Me.dateX = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.digitY = New System.Windows.Forms.NumericUpDown()
        Me.digitX = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CsizeY = New System.Windows.Forms.NumericUpDown()
        Me.CsizeX = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.profileCb = New System.Windows.Forms.ComboBox()
        Me.saveasBtn = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.acPayee = New System.Windows.Forms.CheckBox()
        Me.bearer = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.nLineX = New System.Windows.Forms.NumericUpDown()
        Me.nLineY = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.multiLine = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.nLineLength = New System.Windows.Forms.NumericUpDown()
        Me.payto_L = New System.Windows.Forms.Label()
        Me.area1Lnum = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.acY = New System.Windows.Forms.NumericUpDown()
        Me.bearerY = New System.Windows.Forms.NumericUpDown()
        Me.area3Lnum = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.AmntInTxt_L = New System.Windows.Forms.Label()
        Me.acX = New System.Windows.Forms.NumericUpDown()
        Me.bearerX = New System.Windows.Forms.NumericUpDown()
        Me.maxline = New System.Windows.Forms.NumericUpDown()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.previewTextbox = New System.Windows.Forms.RichTextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.sizeLBL = New System.Windows.Forms.Label()
        Me.styleLBL = New System.Windows.Forms.Label()
        Me.formatLBL = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.formatLB = New System.Windows.Forms.Label()
        Me.datePreview = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.datepreviewBox = New System.Windows.Forms.RichTextBox()
        Me.splitCB = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dateFormatCB = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.bearTXT = New System.Windows.Forms.TextBox()
        Me.acTXT = New System.Windows.Forms.TextBox()
        Me.amntLine = New System.Windows.Forms.TextBox()
        Me.scroll = New System.Windows.Forms.Button()
        Me.nameTxt = New System.Windows.Forms.TextBox()
        Me.dateTXT = New System.Windows.Forms.TextBox()
        Me.amntInDTxt = New System.Windows.Forms.TextBox()
        Me.amntTxt = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.chequeshape = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.maxL = New System.Windows.Forms.Label()
        Me.helpL = New System.Windows.Forms.Label()
        Me.closeL = New System.Windows.Forms.Label()
        Me.minL = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.spacingL = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        CType(Me.paytoY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paytoX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.amnttxtY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.amnttxtX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.digitY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.digitX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CsizeY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CsizeX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nLineX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nLineY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nLineLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.area1Lnum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.acY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bearerY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.area3Lnum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.acX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bearerX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxline, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.toppanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(998, 576)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Save "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(1074, 576)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(54, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Back"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(754, 576)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Undo All "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'paytoY
        '
        Me.paytoY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.paytoY.Location = New System.Drawing.Point(245, 59)
        Me.paytoY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.paytoY.Name = "paytoY"
        Me.paytoY.Size = New System.Drawing.Size(80, 20)
        Me.paytoY.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(58, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Payee :"
        '
        'paytoX
        '
        Me.paytoX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.paytoX.Location = New System.Drawing.Point(135, 59)
        Me.paytoX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.paytoX.Name = "paytoX"
        Me.paytoX.Size = New System.Drawing.Size(80, 20)
        Me.paytoX.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(112, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(222, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Y"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Amount in word :"
        '
        'amnttxtY
        '
        Me.amnttxtY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.amnttxtY.Location = New System.Drawing.Point(244, 140)
        Me.amnttxtY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.amnttxtY.Name = "amnttxtY"
        Me.amnttxtY.Size = New System.Drawing.Size(80, 20)
        Me.amnttxtY.TabIndex = 12
        '
        'amnttxtX
        '
        Me.amnttxtX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.amnttxtX.Location = New System.Drawing.Point(134, 140)
        Me.amnttxtX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.amnttxtX.Name = "amnttxtX"
        Me.amnttxtX.Size = New System.Drawing.Size(80, 20)
        Me.amnttxtX.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(111, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "X"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(223, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Y"
        '
        'dateY
        '
        Me.dateY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.dateY.Location = New System.Drawing.Point(244, 86)
        Me.dateY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.dateY.Name = "dateY"
        Me.dateY.Size = New System.Drawing.Size(80, 20)
        Me.dateY.TabIndex = 12
        '
        'dateX
        '
        Me.dateX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.dateX.Location = New System.Drawing.Point(134, 86)
        Me.dateX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.dateX.Name = "dateX"
        Me.dateX.Size = New System.Drawing.Size(80, 20)
        Me.dateX.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(65, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Date :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(111, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "X"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(222, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Y"
        '
        'digitY
        '
        Me.digitY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.digitY.Location = New System.Drawing.Point(244, 112)
        Me.digitY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.digitY.Name = "digitY"
        Me.digitY.Size = New System.Drawing.Size(80, 20)
        Me.digitY.TabIndex = 12
        '
        'digitX
        '
        Me.digitX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.digitX.Location = New System.Drawing.Point(134, 113)
        Me.digitX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.digitX.Name = "digitX"
        Me.digitX.Size = New System.Drawing.Size(80, 20)
        Me.digitX.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 113)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Amount in Digit :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(111, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "X"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(222, 116)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 13)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "Y"
        '
        'CsizeY
        '
        Me.CsizeY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CsizeY.Location = New System.Drawing.Point(250, 443)
        Me.CsizeY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.CsizeY.Name = "CsizeY"
        Me.CsizeY.Size = New System.Drawing.Size(80, 20)
        Me.CsizeY.TabIndex = 12
        '
        'CsizeX
        '
        Me.CsizeX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CsizeX.Location = New System.Drawing.Point(136, 443)
        Me.CsizeX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.CsizeX.Name = "CsizeX"
        Me.CsizeX.Size = New System.Drawing.Size(80, 20)
        Me.CsizeX.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(227, 442)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Y"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(113, 442)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "X"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(33, 442)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 13)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Cheque Size :"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(836, 576)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "Default"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'profileCb
        '
        Me.profileCb.BackColor = System.Drawing.SystemColors.Control
        Me.profileCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.profileCb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.profileCb.FormattingEnabled = True
        Me.profileCb.Location = New System.Drawing.Point(803, 55)
        Me.profileCb.Name = "profileCb"
        Me.profileCb.Size = New System.Drawing.Size(143, 21)
        Me.profileCb.TabIndex = 19
        '
        'saveasBtn
        '
        Me.saveasBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveasBtn.Location = New System.Drawing.Point(961, 55)
        Me.saveasBtn.Name = "saveasBtn"
        Me.saveasBtn.Size = New System.Drawing.Size(74, 23)
        Me.saveasBtn.TabIndex = 9
        Me.saveasBtn.Text = "New"
        Me.saveasBtn.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Location = New System.Drawing.Point(754, 87)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(375, 483)
        Me.Panel2.TabIndex = 21
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(373, 481)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.acPayee)
        Me.TabPage1.Controls.Add(Me.bearer)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.multiLine)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.nLineLength)
        Me.TabPage1.Controls.Add(Me.payto_L)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.area1Lnum)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.paytoY)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.dateX)
        Me.TabPage1.Controls.Add(Me.acY)
        Me.TabPage1.Controls.Add(Me.bearerY)
        Me.TabPage1.Controls.Add(Me.CsizeX)
        Me.TabPage1.Controls.Add(Me.amnttxtY)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.area3Lnum)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.digitX)
        Me.TabPage1.Controls.Add(Me.CsizeY)
        Me.TabPage1.Controls.Add(Me.digitY)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.paytoX)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.AmntInTxt_L)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.dateY)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.acX)
        Me.TabPage1.Controls.Add(Me.bearerX)
        Me.TabPage1.Controls.Add(Me.maxline)
        Me.TabPage1.Controls.Add(Me.amnttxtX)
        Me.TabPage1.Location = New System.Drawing.Point(23, 4)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(346, 473)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Cheque Layout"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(240, 11)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 15)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = " (1 inch = 100)"
        '
        'acPayee
        '
        Me.acPayee.AutoSize = True
        Me.acPayee.Location = New System.Drawing.Point(7, 318)
        Me.acPayee.Name = "acPayee"
        Me.acPayee.Size = New System.Drawing.Size(105, 17)
        Me.acPayee.TabIndex = 26
        Me.acPayee.Text = "A/C payee only :"
        Me.acPayee.UseVisualStyleBackColor = True
        '
        'bearer
        '
        Me.bearer.AutoSize = True
        Me.bearer.Location = New System.Drawing.Point(49, 293)
        Me.bearer.Name = "bearer"
        Me.bearer.Size = New System.Drawing.Size(63, 17)
        Me.bearer.TabIndex = 25
        Me.bearer.Text = "Bearer :"
        Me.bearer.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nLineX)
        Me.GroupBox1.Controls.Add(Me.nLineY)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(14, 222)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 54)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Amount in Text (Next Line) :"
        '
        'nLineX
        '
        Me.nLineX.Enabled = False
        Me.nLineX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.nLineX.Location = New System.Drawing.Point(49, 22)
        Me.nLineX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nLineX.Name = "nLineX"
        Me.nLineX.Size = New System.Drawing.Size(80, 20)
        Me.nLineX.TabIndex = 12
        '
        'nLineY
        '
        Me.nLineY.Enabled = False
        Me.nLineY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.nLineY.Location = New System.Drawing.Point(225, 22)
        Me.nLineY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nLineY.Name = "nLineY"
        Me.nLineY.Size = New System.Drawing.Size(80, 20)
        Me.nLineY.TabIndex = 12
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Enabled = False
        Me.Label26.Location = New System.Drawing.Point(202, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 13)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Y"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Enabled = False
        Me.Label27.Location = New System.Drawing.Point(21, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "X"
        '
        'multiLine
        '
        Me.multiLine.AutoSize = True
        Me.multiLine.Location = New System.Drawing.Point(24, 170)
        Me.multiLine.Name = "multiLine"
        Me.multiLine.Size = New System.Drawing.Size(96, 17)
        Me.multiLine.TabIndex = 22
        Me.multiLine.Text = "Allow MultiLine"
        Me.multiLine.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(23, 8)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(121, 23)
        Me.Button7.TabIndex = 21
        Me.Button7.Text = "Cheque Paper"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'nLineLength
        '
        Me.nLineLength.Enabled = False
        Me.nLineLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.nLineLength.Location = New System.Drawing.Point(251, 406)
        Me.nLineLength.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nLineLength.Name = "nLineLength"
        Me.nLineLength.Size = New System.Drawing.Size(80, 20)
        Me.nLineLength.TabIndex = 18
        Me.nLineLength.Value = New Decimal(New Integer() {350, 0, 0, 0})
        '
        'payto_L
        '
        Me.payto_L.AutoSize = True
        Me.payto_L.Location = New System.Drawing.Point(133, 363)
        Me.payto_L.Name = "payto_L"
        Me.payto_L.Size = New System.Drawing.Size(85, 13)
        Me.payto_L.TabIndex = 20
        Me.payto_L.Text = "Payee (Length) :"
        '
        'area1Lnum
        '
        Me.area1Lnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.area1Lnum.Location = New System.Drawing.Point(251, 356)
        Me.area1Lnum.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.area1Lnum.Name = "area1Lnum"
        Me.area1Lnum.Size = New System.Drawing.Size(80, 20)
        Me.area1Lnum.TabIndex = 19
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Enabled = False
        Me.Label28.Location = New System.Drawing.Point(21, 195)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 13)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Maximum Line :"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(118, 319)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(14, 13)
        Me.Label35.TabIndex = 14
        Me.Label35.Text = "X"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(118, 293)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(14, 13)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "X"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(228, 319)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(14, 13)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Y"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(228, 293)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 13)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Y"
        '
        'acY
        '
        Me.acY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.acY.Location = New System.Drawing.Point(251, 316)
        Me.acY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.acY.Name = "acY"
        Me.acY.Size = New System.Drawing.Size(80, 20)
        Me.acY.TabIndex = 12
        '
        'bearerY
        '
        Me.bearerY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.bearerY.Location = New System.Drawing.Point(251, 290)
        Me.bearerY.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.bearerY.Name = "bearerY"
        Me.bearerY.Size = New System.Drawing.Size(80, 20)
        Me.bearerY.TabIndex = 12
        '
        'area3Lnum
        '
        Me.area3Lnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.area3Lnum.Location = New System.Drawing.Point(251, 382)
        Me.area3Lnum.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.area3Lnum.Name = "area3Lnum"
        Me.area3Lnum.Size = New System.Drawing.Size(80, 20)
        Me.area3Lnum.TabIndex = 18
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Enabled = False
        Me.Label17.Location = New System.Drawing.Point(38, 408)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(180, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Amount in Text [Next Line] (Length) :"
        '
        'AmntInTxt_L
        '
        Me.AmntInTxt_L.AutoSize = True
        Me.AmntInTxt_L.Location = New System.Drawing.Point(92, 384)
        Me.AmntInTxt_L.Name = "AmntInTxt_L"
        Me.AmntInTxt_L.Size = New System.Drawing.Size(126, 13)
        Me.AmntInTxt_L.TabIndex = 17
        Me.AmntInTxt_L.Text = "Amount in Text (Length) :"
        '
        'acX
        '
        Me.acX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.acX.Location = New System.Drawing.Point(141, 316)
        Me.acX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.acX.Name = "acX"
        Me.acX.Size = New System.Drawing.Size(80, 20)
        Me.acX.TabIndex = 12
        '
        'bearerX
        '
        Me.bearerX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.bearerX.Location = New System.Drawing.Point(141, 290)
        Me.bearerX.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.bearerX.Name = "bearerX"
        Me.bearerX.Size = New System.Drawing.Size(80, 20)
        Me.bearerX.TabIndex = 12
        '
        'maxline
        '
        Me.maxline.Enabled = False
        Me.maxline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.maxline.Location = New System.Drawing.Point(107, 193)
        Me.maxline.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.maxline.Name = "maxline"
        Me.maxline.Size = New System.Drawing.Size(80, 20)
        Me.maxline.TabIndex = 12
        Me.maxline.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.previewTextbox)
        Me.TabPage2.Controls.Add(Me.Button5)
        Me.TabPage2.Controls.Add(Me.sizeLBL)
        Me.TabPage2.Controls.Add(Me.styleLBL)
        Me.TabPage2.Controls.Add(Me.formatLBL)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Location = New System.Drawing.Point(23, 4)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabPage2.Size = New System.Drawing.Size(346, 473)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Font Style"
        '
        'previewTextbox
        '
        Me.previewTextbox.Location = New System.Drawing.Point(27, 128)
        Me.previewTextbox.Name = "previewTextbox"
        Me.previewTextbox.ReadOnly = True
        Me.previewTextbox.Size = New System.Drawing.Size(297, 155)
        Me.previewTextbox.TabIndex = 15
        Me.previewTextbox.Text = "PAYEE NAME " & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "08/08/2013" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "** " &
            "ONE THOUSAND AND FIVE HUNDRED ONLY **" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "1500.00"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(249, 61)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "Change.."
        Me.Button5.UseVisualStyleBackColor = True
        '
        'sizeLBL
        '
        Me.sizeLBL.AutoSize = True
        Me.sizeLBL.Location = New System.Drawing.Point(88, 71)
        Me.sizeLBL.Name = "sizeLBL"
        Me.sizeLBL.Size = New System.Drawing.Size(13, 13)
        Me.sizeLBL.TabIndex = 12
        Me.sizeLBL.Text = "8"
        '
        'styleLBL
        '
        Me.styleLBL.AutoSize = True
        Me.styleLBL.Location = New System.Drawing.Point(88, 44)
        Me.styleLBL.Name = "styleLBL"
        Me.styleLBL.Size = New System.Drawing.Size(44, 13)
        Me.styleLBL.TabIndex = 12
        Me.styleLBL.Text = "Regular"
        '
        'formatLBL
        '
        Me.formatLBL.AutoSize = True
        Me.formatLBL.Location = New System.Drawing.Point(88, 19)
        Me.formatLBL.Name = "formatLBL"
        Me.formatLBL.Size = New System.Drawing.Size(101, 13)
        Me.formatLBL.TabIndex = 13
        Me.formatLBL.Text = "Microsoft Sans Serif"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(37, 71)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Size :"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(30, 44)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Style  :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(37, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 13)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Font :"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage3.Controls.Add(Me.spacingL)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.formatLB)
        Me.TabPage3.Controls.Add(Me.datePreview)
        Me.TabPage3.Controls.Add(Me.DateTimePicker1)
        Me.TabPage3.Controls.Add(Me.datepreviewBox)
        Me.TabPage3.Controls.Add(Me.splitCB)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.dateFormatCB)
        Me.TabPage3.Location = New System.Drawing.Point(23, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(346, 473)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Date Time "
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Location = New System.Drawing.Point(19, 143)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(308, 2)
        Me.Label25.TabIndex = 9
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(22, 171)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(39, 13)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Date : "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(36, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(82, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Current Format :"
        '
        'formatLB
        '
        Me.formatLB.AutoSize = True
        Me.formatLB.Location = New System.Drawing.Point(135, 23)
        Me.formatLB.Name = "formatLB"
        Me.formatLB.Size = New System.Drawing.Size(44, 13)
        Me.formatLB.TabIndex = 6
        Me.formatLB.Text = "*format*"
        '
        'datePreview
        '
        Me.datePreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.datePreview.Location = New System.Drawing.Point(237, 275)
        Me.datePreview.Name = "datePreview"
        Me.datePreview.Size = New System.Drawing.Size(75, 22)
        Me.datePreview.TabIndex = 5
        Me.datePreview.Text = "Apply"
        Me.datePreview.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd MMMM yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(81, 165)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(231, 20)
        Me.DateTimePicker1.TabIndex = 4
        '
        'datepreviewBox
        '
        Me.datepreviewBox.Location = New System.Drawing.Point(77, 203)
        Me.datepreviewBox.Name = "datepreviewBox"
        Me.datepreviewBox.ReadOnly = True
        Me.datepreviewBox.Size = New System.Drawing.Size(235, 38)
        Me.datepreviewBox.TabIndex = 3
        Me.datepreviewBox.Text = ""
        '
        'splitCB
        '
        Me.splitCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.splitCB.FormattingEnabled = True
        Me.splitCB.Items.AddRange(New Object() {"none", "-", "/", ".", "(small space)", "(medium space)", "(large space)"})
        Me.splitCB.Location = New System.Drawing.Point(134, 80)
        Me.splitCB.Name = "splitCB"
        Me.splitCB.Size = New System.Drawing.Size(141, 21)
        Me.splitCB.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(76, 82)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Spliter :"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(47, 51)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Date Format :"
        '
        'dateFormatCB
        '
        Me.dateFormatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dateFormatCB.FormattingEnabled = True
        Me.dateFormatCB.Items.AddRange(New Object() {"dd/MM/yy", "dd/MM/yyyy", "MM/dd/yy", "MM/dd/yyyy"})
        Me.dateFormatCB.Location = New System.Drawing.Point(134, 48)
        Me.dateFormatCB.Name = "dateFormatCB"
        Me.dateFormatCB.Size = New System.Drawing.Size(141, 21)
        Me.dateFormatCB.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(755, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 13)
        Me.Label16.TabIndex = 22
        Me.Label16.Text = "Profile :"
        '
        'FontDialog1
        '
        Me.FontDialog1.ShowEffects = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.ShowHelp = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(1053, 55)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "Remove"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.bearTXT)
        Me.Panel1.Controls.Add(Me.acTXT)
        Me.Panel1.Controls.Add(Me.amntLine)
        Me.Panel1.Controls.Add(Me.scroll)
        Me.Panel1.Controls.Add(Me.nameTxt)
        Me.Panel1.Controls.Add(Me.dateTXT)
        Me.Panel1.Controls.Add(Me.amntInDTxt)
        Me.Panel1.Controls.Add(Me.amntTxt)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(23, 87)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(729, 482)
        Me.Panel1.TabIndex = 8
        '
        'bearTXT
        '
        Me.bearTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bearTXT.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.bearTXT.Location = New System.Drawing.Point(490, 48)
        Me.bearTXT.MaxLength = 20
        Me.bearTXT.Name = "bearTXT"
        Me.bearTXT.ReadOnly = True
        Me.bearTXT.Size = New System.Drawing.Size(114, 20)
        Me.bearTXT.TabIndex = 5
        Me.bearTXT.Text = "XXXXXXXXXXXXXXX"
        '
        'acTXT
        '
        Me.acTXT.BackColor = System.Drawing.SystemColors.Control
        Me.acTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.acTXT.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.acTXT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.acTXT.Location = New System.Drawing.Point(202, 24)
        Me.acTXT.Multiline = True
        Me.acTXT.Name = "acTXT"
        Me.acTXT.ReadOnly = True
        Me.acTXT.Size = New System.Drawing.Size(94, 39)
        Me.acTXT.TabIndex = 1
        Me.acTXT.Text = "_______________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A/C PAYEE ONLY"
        '
        'amntLine
        '
        Me.amntLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.amntLine.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.amntLine.Location = New System.Drawing.Point(50, 156)
        Me.amntLine.Multiline = True
        Me.amntLine.Name = "amntLine"
        Me.amntLine.ReadOnly = True
        Me.amntLine.Size = New System.Drawing.Size(357, 20)
        Me.amntLine.TabIndex = 5
        Me.amntLine.Text = "***ONE THOUSAND ONLY***"
        Me.amntLine.Visible = False
        '
        'scroll
        '
        Me.scroll.Enabled = False
        Me.scroll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.scroll.Location = New System.Drawing.Point(50, 48)
        Me.scroll.Name = "scroll"
        Me.scroll.Size = New System.Drawing.Size(5, 5)
        Me.scroll.TabIndex = 8
        Me.scroll.UseVisualStyleBackColor = True
        '
        'nameTxt
        '
        Me.nameTxt.BackColor = System.Drawing.SystemColors.Control
        Me.nameTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nameTxt.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.nameTxt.Location = New System.Drawing.Point(50, 100)
        Me.nameTxt.Name = "nameTxt"
        Me.nameTxt.ReadOnly = True
        Me.nameTxt.Size = New System.Drawing.Size(357, 20)
        Me.nameTxt.TabIndex = 1
        Me.nameTxt.Text = "SAMPLE NAME"
        '
        'dateTXT
        '
        Me.dateTXT.BackColor = System.Drawing.SystemColors.Control
        Me.dateTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dateTXT.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.dateTXT.Location = New System.Drawing.Point(490, 79)
        Me.dateTXT.MaxLength = 20
        Me.dateTXT.Name = "dateTXT"
        Me.dateTXT.ReadOnly = True
        Me.dateTXT.Size = New System.Drawing.Size(234, 20)
        Me.dateTXT.TabIndex = 5
        Me.dateTXT.Text = "08 / 08 / 2012"
        '
        'amntInDTxt
        '
        Me.amntInDTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.amntInDTxt.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.amntInDTxt.Location = New System.Drawing.Point(490, 130)
        Me.amntInDTxt.MaxLength = 20
        Me.amntInDTxt.Name = "amntInDTxt"
        Me.amntInDTxt.ReadOnly = True
        Me.amntInDTxt.Size = New System.Drawing.Size(114, 20)
        Me.amntInDTxt.TabIndex = 5
        Me.amntInDTxt.Text = "5000.00"
        '
        'amntTxt
        '
        Me.amntTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.amntTxt.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.amntTxt.Location = New System.Drawing.Point(50, 130)
        Me.amntTxt.Name = "amntTxt"
        Me.amntTxt.ReadOnly = True
        Me.amntTxt.Size = New System.Drawing.Size(357, 20)
        Me.amntTxt.TabIndex = 5
        Me.amntTxt.Text = "***ONE THOUSAND ONLY***"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.chequeshape})
        Me.ShapeContainer1.Size = New System.Drawing.Size(727, 480)
        Me.ShapeContainer1.TabIndex = 6
        Me.ShapeContainer1.TabStop = False
        '
        'chequeshape
        '
        Me.chequeshape.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.chequeshape.BorderColor = System.Drawing.Color.Navy
        Me.chequeshape.BorderWidth = 2
        Me.chequeshape.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.DiagonalCross
        Me.chequeshape.Location = New System.Drawing.Point(0, -2)
        Me.chequeshape.Name = "chequeshape"
        Me.chequeshape.Size = New System.Drawing.Size(55, 36)
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.Controls.Add(Me.maxL)
        Me.toppanel.Controls.Add(Me.helpL)
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.minL)
        Me.toppanel.Controls.Add(Me.PictureBox1)
        Me.toppanel.Controls.Add(Me.Label29)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1140, 47)
        Me.toppanel.TabIndex = 23
        '
        'maxL
        '
        Me.maxL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxL.AutoSize = True
        Me.maxL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maxL.Font = New System.Drawing.Font("Wingdings", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.maxL.Location = New System.Drawing.Point(1086, 3)
        Me.maxL.Name = "maxL"
        Me.maxL.Size = New System.Drawing.Size(30, 23)
        Me.maxL.TabIndex = 7
        Me.maxL.Text = "p"
        '
        'helpL
        '
        Me.helpL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpL.AutoSize = True
        Me.helpL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.helpL.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpL.Location = New System.Drawing.Point(1099, 24)
        Me.helpL.Name = "helpL"
        Me.helpL.Size = New System.Drawing.Size(37, 20)
        Me.helpL.TabIndex = 6
        Me.helpL.Text = "Help"
        '
        'closeL
        '
        Me.closeL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeL.AutoSize = True
        Me.closeL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closeL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeL.Location = New System.Drawing.Point(1113, 3)
        Me.closeL.Name = "closeL"
        Me.closeL.Size = New System.Drawing.Size(24, 24)
        Me.closeL.TabIndex = 4
        Me.closeL.Text = "X"
        '
        'minL
        '
        Me.minL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.minL.AutoSize = True
        Me.minL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minL.Location = New System.Drawing.Point(1068, 6)
        Me.minL.Name = "minL"
        Me.minL.Size = New System.Drawing.Size(22, 24)
        Me.minL.TabIndex = 3
        Me.minL.Text = "--"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Print
        Me.PictureBox1.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 38)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Eras Bold ITC", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.LightGray
        Me.Label29.Location = New System.Drawing.Point(46, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(189, 28)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Layout Setting"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(25, 576)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 15)
        Me.Label31.TabIndex = 28
        Me.Label31.Text = " (1 inch = 100)"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1140, 611)
        Me.ShapeContainer2.TabIndex = 29
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 11
        Me.LineShape2.X2 = 11
        Me.LineShape2.Y1 = 105
        Me.LineShape2.Y2 = 561
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 46
        Me.LineShape1.X2 = 740
        Me.LineShape1.Y1 = 78
        Me.LineShape1.Y2 = 78
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(25, 69)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(15, 15)
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "X"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(5, 84)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(14, 15)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "Y"
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(126, 274)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 23)
        Me.Button8.TabIndex = 10
        Me.Button8.Text = "+ "
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(174, 274)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(42, 23)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "-"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(11, 279)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(52, 13)
        Me.Label38.TabIndex = 11
        Me.Label38.Text = "Spacing: "
        '
        'spacingL
        '
        Me.spacingL.AutoSize = True
        Me.spacingL.Location = New System.Drawing.Point(73, 279)
        Me.spacingL.Name = "spacingL"
        Me.spacingL.Size = New System.Drawing.Size(13, 13)
        Me.spacingL.TabIndex = 12
        Me.spacingL.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(28, 104)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(276, 13)
        Me.Label39.TabIndex = 16
        Me.Label39.Text = "* Changing font style or size may affect printing accuracy "
        '
        'prntsetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1140, 611)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.saveasBtn)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.profileCb)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "prntsetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Layout Setting"
        CType(Me.paytoY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paytoX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.amnttxtY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.amnttxtX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.digitY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.digitX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CsizeY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CsizeX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nLineX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nLineY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nLineLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.area1Lnum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.acY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bearerY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.area3Lnum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.acX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bearerX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxline, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
