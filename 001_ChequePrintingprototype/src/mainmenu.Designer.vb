Partial Class mainmenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainmenu))
        Me.saveprintbtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.amntTxt = New System.Windows.Forms.TextBox()
        Me.amntInDTxt = New System.Windows.Forms.TextBox()
        Me.CheDate = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.subcurText = New System.Windows.Forms.TextBox()
        Me.curText = New System.Windows.Forms.TextBox()
        Me.subcurrencyCB = New System.Windows.Forms.ComboBox()
        Me.currencyCB = New System.Windows.Forms.ComboBox()
        Me.prevBtn = New System.Windows.Forms.Button()
        Me.nextBtn = New System.Windows.Forms.Button()
        Me.paytoCB = New System.Windows.Forms.ComboBox()
        Me.digitstr = New System.Windows.Forms.CheckBox()
        Me.strCheck = New System.Windows.Forms.CheckBox()
        Me.onlyCheck = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheNoTxt = New System.Windows.Forms.TextBox()
        Me.centInDTxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheBookDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.void = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HistoryrecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.History_record_setDataSet1 = New Cheque_Printing__prototype.history_record_setDataSet1()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.PayeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FavouriteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheBookDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CdateDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.QcountL = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.bankche_CB = New System.Windows.Forms.ComboBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.svprintQ = New System.Windows.Forms.Button()
        Me.profileLBL = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChequeLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentVoucherToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalysisReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewChequeBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentVoucherReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalibrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CellOption = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchByToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequeNoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pvoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.favOption = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.addnew = New System.Windows.Forms.ToolStripMenuItem()
        Me.search = New System.Windows.Forms.ToolStripMenuItem()
        Me.delfav = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.maxL = New System.Windows.Forms.Label()
        Me.closeL = New System.Windows.Forms.Label()
        Me.helpL = New System.Windows.Forms.Label()
        Me.minL = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.deletedOption = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.History_record_setDataSet = New Cheque_Printing__prototype.history_record_setDataSet()
        Me.History_recordTableAdapter = New Cheque_Printing__prototype.history_record_setDataSet1TableAdapters.history_recordTableAdapter()
        Me.FavouriteTableAdapter = New Cheque_Printing__prototype.history_record_setDataSet1TableAdapters.favouriteTableAdapter()
        Me.ChartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MontlyReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummaryReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentVoucherToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalysisReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryrecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.History_record_setDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FavouriteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.CellOption.SuspendLayout()
        Me.favOption.SuspendLayout()
        Me.toppanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.deletedOption.SuspendLayout()
        CType(Me.History_record_setDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'saveprintbtn
        '
        Me.saveprintbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveprintbtn.ForeColor = System.Drawing.Color.Black
        Me.saveprintbtn.Location = New System.Drawing.Point(339, 318)
        Me.saveprintbtn.Name = "saveprintbtn"
        Me.saveprintbtn.Size = New System.Drawing.Size(134, 23)
        Me.saveprintbtn.TabIndex = 10
        Me.saveprintbtn.Text = "Save and Print"
        Me.saveprintbtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Payee :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(516, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Amount :"
        '
        'amntTxt
        '
        Me.amntTxt.Location = New System.Drawing.Point(81, 122)
        Me.amntTxt.Multiline = True
        Me.amntTxt.Name = "amntTxt"
        Me.amntTxt.ReadOnly = True
        Me.amntTxt.Size = New System.Drawing.Size(357, 51)
        Me.amntTxt.TabIndex = 5
        '
        'amntInDTxt
        '
        Me.amntInDTxt.Location = New System.Drawing.Point(555, 119)
        Me.amntInDTxt.MaxLength = 10
        Me.amntInDTxt.Name = "amntInDTxt"
        Me.amntInDTxt.Size = New System.Drawing.Size(114, 20)
        Me.amntInDTxt.TabIndex = 4
        '
        'CheDate
        '
        Me.CheDate.CustomFormat = "dd MMMM yyyy"
        Me.CheDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.CheDate.Location = New System.Drawing.Point(555, 57)
        Me.CheDate.Name = "CheDate"
        Me.CheDate.Size = New System.Drawing.Size(139, 20)
        Me.CheDate.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.subcurText)
        Me.Panel1.Controls.Add(Me.curText)
        Me.Panel1.Controls.Add(Me.subcurrencyCB)
        Me.Panel1.Controls.Add(Me.currencyCB)
        Me.Panel1.Controls.Add(Me.prevBtn)
        Me.Panel1.Controls.Add(Me.nextBtn)
        Me.Panel1.Controls.Add(Me.paytoCB)
        Me.Panel1.Controls.Add(Me.digitstr)
        Me.Panel1.Controls.Add(Me.strCheck)
        Me.Panel1.Controls.Add(Me.onlyCheck)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.CheNoTxt)
        Me.Panel1.Controls.Add(Me.CheDate)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.centInDTxt)
        Me.Panel1.Controls.Add(Me.amntInDTxt)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.amntTxt)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(4, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(787, 280)
        Me.Panel1.TabIndex = 7
        '
        'subcurText
        '
        Me.subcurText.Location = New System.Drawing.Point(687, 179)
        Me.subcurText.Name = "subcurText"
        Me.subcurText.Size = New System.Drawing.Size(57, 20)
        Me.subcurText.TabIndex = 16
        '
        'curText
        '
        Me.curText.Location = New System.Drawing.Point(586, 179)
        Me.curText.Name = "curText"
        Me.curText.Size = New System.Drawing.Size(83, 20)
        Me.curText.TabIndex = 16
        '
        'subcurrencyCB
        '
        Me.subcurrencyCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.subcurrencyCB.FormattingEnabled = True
        Me.subcurrencyCB.Items.AddRange(New Object() {"-NONE-", "Cents", "Cen", "Centavos", "Centimes", "Filler", "Fils", "Ore", "Aurar", "Pence", "Piastres", "Sen", "CUSTOM"})
        Me.subcurrencyCB.Location = New System.Drawing.Point(687, 152)
        Me.subcurrencyCB.Name = "subcurrencyCB"
        Me.subcurrencyCB.Size = New System.Drawing.Size(57, 21)
        Me.subcurrencyCB.TabIndex = 15
        '
        'currencyCB
        '
        Me.currencyCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.currencyCB.FormattingEnabled = True
        Me.currencyCB.Items.AddRange(New Object() {"-NONE-", "Dollars", "Dirhams", "Euros", "Forint", "Kroner", "Kronor", "Pounds", "Reals", "Ringgit", "Rupees", "Pesos", "Yen", "CUSTOM"})
        Me.currencyCB.Location = New System.Drawing.Point(586, 152)
        Me.currencyCB.Name = "currencyCB"
        Me.currencyCB.Size = New System.Drawing.Size(83, 21)
        Me.currencyCB.TabIndex = 15
        '
        'prevBtn
        '
        Me.prevBtn.BackColor = System.Drawing.Color.Transparent
        Me.prevBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.prevBtn.FlatAppearance.BorderSize = 0
        Me.prevBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prevBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.prevBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.prevBtn.Image = My.Resources.Resources.bullet_arrow_right_icon1
        Me.prevBtn.Location = New System.Drawing.Point(739, 10)
        Me.prevBtn.Name = "prevBtn"
        Me.prevBtn.Size = New System.Drawing.Size(20, 23)
        Me.prevBtn.TabIndex = 14
        Me.prevBtn.UseVisualStyleBackColor = False
        '
        'nextBtn
        '
        Me.nextBtn.BackColor = System.Drawing.Color.Transparent
        Me.nextBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nextBtn.FlatAppearance.BorderSize = 0
        Me.nextBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.nextBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.nextBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nextBtn.Image = My.Resources.Resources.bullet_arrow_right_icon
        Me.nextBtn.Location = New System.Drawing.Point(757, 10)
        Me.nextBtn.Name = "nextBtn"
        Me.nextBtn.Size = New System.Drawing.Size(20, 23)
        Me.nextBtn.TabIndex = 14
        Me.nextBtn.UseVisualStyleBackColor = False
        '
        'paytoCB
        '
        Me.paytoCB.FormattingEnabled = True
        Me.paytoCB.Items.AddRange(New Object() {" "})
        Me.paytoCB.Location = New System.Drawing.Point(81, 72)
        Me.paytoCB.Name = "paytoCB"
        Me.paytoCB.Size = New System.Drawing.Size(357, 21)
        Me.paytoCB.TabIndex = 2
        '
        'digitstr
        '
        Me.digitstr.AutoSize = True
        Me.digitstr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.digitstr.Location = New System.Drawing.Point(526, 152)
        Me.digitstr.Name = "digitstr"
        Me.digitstr.Size = New System.Drawing.Size(54, 24)
        Me.digitstr.TabIndex = 7
        Me.digitstr.Text = "* * *"
        Me.digitstr.UseVisualStyleBackColor = True
        '
        'strCheck
        '
        Me.strCheck.AutoSize = True
        Me.strCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strCheck.Location = New System.Drawing.Point(309, 179)
        Me.strCheck.Name = "strCheck"
        Me.strCheck.Size = New System.Drawing.Size(54, 24)
        Me.strCheck.TabIndex = 7
        Me.strCheck.Text = "* * *"
        Me.strCheck.UseVisualStyleBackColor = True
        '
        'onlyCheck
        '
        Me.onlyCheck.AutoSize = True
        Me.onlyCheck.Location = New System.Drawing.Point(369, 184)
        Me.onlyCheck.Name = "onlyCheck"
        Me.onlyCheck.Size = New System.Drawing.Size(55, 17)
        Me.onlyCheck.TabIndex = 8
        Me.onlyCheck.Text = "ONLY"
        Me.onlyCheck.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(670, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(563, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Cheque No."
        '
        'CheNoTxt
        '
        Me.CheNoTxt.Location = New System.Drawing.Point(633, 13)
        Me.CheNoTxt.Name = "CheNoTxt"
        Me.CheNoTxt.Size = New System.Drawing.Size(100, 20)
        Me.CheNoTxt.TabIndex = 1
        '
        'centInDTxt
        '
        Me.centInDTxt.Location = New System.Drawing.Point(687, 119)
        Me.centInDTxt.MaxLength = 2
        Me.centInDTxt.Name = "centInDTxt"
        Me.centInDTxt.Size = New System.Drawing.Size(57, 20)
        Me.centInDTxt.TabIndex = 5
        Me.centInDTxt.Text = "00"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(500, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Amount :"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.SplitContainer1)
        Me.Panel2.Location = New System.Drawing.Point(0, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1289, 696)
        Me.Panel2.TabIndex = 8
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.Silver
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 75)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Splitter1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel4)
        Me.SplitContainer1.Panel1MinSize = 300
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2MinSize = 700
        Me.SplitContainer1.Size = New System.Drawing.Size(1286, 618)
        Me.SplitContainer1.SplitterDistance = 471
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 10
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.Controls.Add(Me.TabControl1)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 63)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(466, 553)
        Me.Panel5.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(466, 553)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FloralWhite
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(458, 527)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "History"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlDark
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.CheBookDataGridViewTextBoxColumn, Me.CdateDataGridViewTextBoxColumn, Me.void})
        Me.DataGridView1.DataSource = Me.HistoryrecordBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Silver
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(452, 521)
        Me.DataGridView1.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "cheNo"
        Me.DataGridViewTextBoxColumn1.FillWeight = 88.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Cheque No."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "payto"
        Me.DataGridViewTextBoxColumn2.FillWeight = 145.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Payee"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "amnt"
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "date"
        DataGridViewCellStyle4.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn4.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'CheBookDataGridViewTextBoxColumn
        '
        Me.CheBookDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CheBookDataGridViewTextBoxColumn.DataPropertyName = "cheBook"
        Me.CheBookDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.CheBookDataGridViewTextBoxColumn.HeaderText = "cheBook"
        Me.CheBookDataGridViewTextBoxColumn.Name = "CheBookDataGridViewTextBoxColumn"
        Me.CheBookDataGridViewTextBoxColumn.ReadOnly = True
        Me.CheBookDataGridViewTextBoxColumn.Visible = False
        '
        'CdateDataGridViewTextBoxColumn
        '
        Me.CdateDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CdateDataGridViewTextBoxColumn.DataPropertyName = "c_date"
        DataGridViewCellStyle5.Format = "dd/MM/yyyy"
        Me.CdateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.CdateDataGridViewTextBoxColumn.FillWeight = 85.0!
        Me.CdateDataGridViewTextBoxColumn.HeaderText = "Created on"
        Me.CdateDataGridViewTextBoxColumn.Name = "CdateDataGridViewTextBoxColumn"
        Me.CdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'void
        '
        Me.void.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.void.DataPropertyName = "void"
        Me.void.HeaderText = "void"
        Me.void.Name = "void"
        Me.void.ReadOnly = True
        Me.void.Visible = False
        '
        'HistoryrecordBindingSource
        '
        Me.HistoryrecordBindingSource.DataMember = "history_record"
        Me.HistoryrecordBindingSource.DataSource = Me.History_record_setDataSet1
        '
        'History_record_setDataSet1
        '
        Me.History_record_setDataSet1.DataSetName = "history_record_setDataSet1"
        Me.History_record_setDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(459, 527)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Favorite Payee"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PayeeDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.FavouriteBindingSource
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(453, 521)
        Me.DataGridView2.TabIndex = 0
        '
        'PayeeDataGridViewTextBoxColumn
        '
        Me.PayeeDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PayeeDataGridViewTextBoxColumn.DataPropertyName = "payee"
        Me.PayeeDataGridViewTextBoxColumn.HeaderText = "Favourite Payee"
        Me.PayeeDataGridViewTextBoxColumn.Name = "PayeeDataGridViewTextBoxColumn"
        Me.PayeeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FavouriteBindingSource
        '
        Me.FavouriteBindingSource.DataMember = "favourite"
        Me.FavouriteBindingSource.DataSource = Me.History_record_setDataSet1
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(459, 527)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Deleted"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.CheBookDataGridViewTextBoxColumn1, Me.VoidDataGridViewTextBoxColumn, Me.CdateDataGridViewTextBoxColumn1})
        Me.DataGridView3.DataSource = Me.HistoryrecordBindingSource
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.ShowCellErrors = False
        Me.DataGridView3.ShowCellToolTips = False
        Me.DataGridView3.ShowEditingIcon = False
        Me.DataGridView3.ShowRowErrors = False
        Me.DataGridView3.Size = New System.Drawing.Size(453, 521)
        Me.DataGridView3.TabIndex = 0
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "cheNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ChequeNo."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "payto"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Payee"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "amnt"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "date"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'CheBookDataGridViewTextBoxColumn1
        '
        Me.CheBookDataGridViewTextBoxColumn1.DataPropertyName = "cheBook"
        Me.CheBookDataGridViewTextBoxColumn1.HeaderText = "ChequeBook"
        Me.CheBookDataGridViewTextBoxColumn1.Name = "CheBookDataGridViewTextBoxColumn1"
        Me.CheBookDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'VoidDataGridViewTextBoxColumn
        '
        Me.VoidDataGridViewTextBoxColumn.DataPropertyName = "void"
        Me.VoidDataGridViewTextBoxColumn.HeaderText = "void"
        Me.VoidDataGridViewTextBoxColumn.Name = "VoidDataGridViewTextBoxColumn"
        Me.VoidDataGridViewTextBoxColumn.ReadOnly = True
        Me.VoidDataGridViewTextBoxColumn.Visible = False
        '
        'CdateDataGridViewTextBoxColumn1
        '
        Me.CdateDataGridViewTextBoxColumn1.DataPropertyName = "c_date"
        Me.CdateDataGridViewTextBoxColumn1.HeaderText = "Created on"
        Me.CdateDataGridViewTextBoxColumn1.Name = "CdateDataGridViewTextBoxColumn1"
        Me.CdateDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 63)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 553)
        Me.Splitter1.TabIndex = 2
        Me.Splitter1.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.QcountL)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Splitter2)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.bankche_CB)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(469, 63)
        Me.Panel4.TabIndex = 1
        '
        'QcountL
        '
        Me.QcountL.AutoSize = True
        Me.QcountL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QcountL.Location = New System.Drawing.Point(442, 7)
        Me.QcountL.Name = "QcountL"
        Me.QcountL.Size = New System.Drawing.Size(14, 13)
        Me.QcountL.TabIndex = 6
        Me.QcountL.Text = "0"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.ToolStrip1)
        Me.Panel6.Location = New System.Drawing.Point(194, 20)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(279, 37)
        Me.Panel6.TabIndex = 5
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.CanOverflow = False
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripSeparator6, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator7, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator9, Me.ToolStripButton7})
        Me.ToolStrip1.Location = New System.Drawing.Point(2, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(273, 39)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.plus_icon
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Add new cheque book"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.document_tag1
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Summary report"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.document_important1
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Payment voucher"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.document_graph3
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Analysis report"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.Print
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Cheque layout setting"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.help_browser_128
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "How to setup cheque paper"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = My.Resources.Resources._1393343752_document_print
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.ToolTipText = "Printing queue"
        '
        'Splitter2
        '
        Me.Splitter2.Location = New System.Drawing.Point(0, 0)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(3, 63)
        Me.Splitter2.TabIndex = 3
        Me.Splitter2.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 20)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Cheque Book :"
        '
        'bankche_CB
        '
        Me.bankche_CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.bankche_CB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bankche_CB.FormattingEnabled = True
        Me.bankche_CB.Items.AddRange(New Object() {"Default"})
        Me.bankche_CB.Location = New System.Drawing.Point(9, 36)
        Me.bankche_CB.Name = "bankche_CB"
        Me.bankche_CB.Size = New System.Drawing.Size(161, 21)
        Me.bankche_CB.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel3)
        Me.SplitContainer2.Panel1MinSize = 353
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.PrintPreviewControl1)
        Me.SplitContainer2.Size = New System.Drawing.Size(810, 618)
        Me.SplitContainer2.SplitterDistance = 353
        Me.SplitContainer2.SplitterIncrement = 363
        Me.SplitContainer2.SplitterWidth = 5
        Me.SplitContainer2.TabIndex = 10
        '
        'Panel3
        '
        Me.Panel3.AutoSize = True
        Me.Panel3.Controls.Add(Me.svprintQ)
        Me.Panel3.Controls.Add(Me.saveprintbtn)
        Me.Panel3.Controls.Add(Me.profileLBL)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Location = New System.Drawing.Point(3, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(816, 351)
        Me.Panel3.TabIndex = 0
        '
        'svprintQ
        '
        Me.svprintQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.svprintQ.ForeColor = System.Drawing.Color.Black
        Me.svprintQ.Location = New System.Drawing.Point(499, 318)
        Me.svprintQ.Name = "svprintQ"
        Me.svprintQ.Size = New System.Drawing.Size(134, 23)
        Me.svprintQ.TabIndex = 10
        Me.svprintQ.Text = "Save and Print Later"
        Me.svprintQ.UseVisualStyleBackColor = True
        '
        'profileLBL
        '
        Me.profileLBL.AutoSize = True
        Me.profileLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.profileLBL.Location = New System.Drawing.Point(46, 7)
        Me.profileLBL.Name = "profileLBL"
        Me.profileLBL.Size = New System.Drawing.Size(80, 15)
        Me.profileLBL.TabIndex = 9
        Me.profileLBL.Text = "-No profile-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Profile :"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(654, 318)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(137, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Preview"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(4, 318)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(102, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Add To favourite"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PrintPreviewControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrintPreviewControl1.Font = New System.Drawing.Font("Arial Black", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(0, 0)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(808, 258)
        Me.PrintPreviewControl1.TabIndex = 9
        Me.PrintPreviewControl1.Zoom = 1.0R
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.Firebrick
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainToolStripMenuItem, Me.PrintingToolStripMenuItem1, Me.ReportToolStripMenuItem2, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(-1, 48)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1298, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MainToolStripMenuItem
        '
        Me.MainToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewToolStripMenuItem1, Me.RemoveToolStripMenuItem1, Me.ToolStripSeparator4, Me.ExitToolStripMenuItem1})
        Me.MainToolStripMenuItem.Name = "MainToolStripMenuItem"
        Me.MainToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.MainToolStripMenuItem.Text = "Main"
        '
        'AddNewToolStripMenuItem1
        '
        Me.AddNewToolStripMenuItem1.Image = My.Resources.Resources.plus_icon
        Me.AddNewToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AddNewToolStripMenuItem1.Name = "AddNewToolStripMenuItem1"
        Me.AddNewToolStripMenuItem1.Size = New System.Drawing.Size(137, 38)
        Me.AddNewToolStripMenuItem1.Text = "Add new"
        '
        'RemoveToolStripMenuItem1
        '
        Me.RemoveToolStripMenuItem1.Image = My.Resources.Resources.Action_remove_icon
        Me.RemoveToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RemoveToolStripMenuItem1.Name = "RemoveToolStripMenuItem1"
        Me.RemoveToolStripMenuItem1.Size = New System.Drawing.Size(137, 38)
        Me.RemoveToolStripMenuItem1.Text = "Remove "
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(134, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Image = My.Resources.Resources.cross_icon
        Me.ExitToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(137, 38)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'PrintingToolStripMenuItem1
        '
        Me.PrintingToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripSeparator3, Me.ChequeLayoutToolStripMenuItem})
        Me.PrintingToolStripMenuItem1.Name = "PrintingToolStripMenuItem1"
        Me.PrintingToolStripMenuItem1.Size = New System.Drawing.Size(56, 20)
        Me.PrintingToolStripMenuItem1.Text = "Setting"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.pen_marker
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(170, 38)
        Me.ToolStripMenuItem1.Text = "Cheque Book "
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(167, 6)
        '
        'ChequeLayoutToolStripMenuItem
        '
        Me.ChequeLayoutToolStripMenuItem.Image = My.Resources.Resources.Print
        Me.ChequeLayoutToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ChequeLayoutToolStripMenuItem.Name = "ChequeLayoutToolStripMenuItem"
        Me.ChequeLayoutToolStripMenuItem.Size = New System.Drawing.Size(170, 38)
        Me.ChequeLayoutToolStripMenuItem.Text = "Cheque Layout"
        '
        'ReportToolStripMenuItem2
        '
        Me.ReportToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SummaryReportToolStripMenuItem1, Me.PaymentVoucherToolStripMenuItem2, Me.AnalysisReportToolStripMenuItem1, Me.ToolStripSeparator8, Me.ExportToolStripMenuItem1})
        Me.ReportToolStripMenuItem2.Name = "ReportToolStripMenuItem2"
        Me.ReportToolStripMenuItem2.Size = New System.Drawing.Size(54, 20)
        Me.ReportToolStripMenuItem2.Text = "Report"
        '
        'SummaryReportToolStripMenuItem1
        '
        Me.SummaryReportToolStripMenuItem1.Image = My.Resources.Resources.document_tag1
        Me.SummaryReportToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SummaryReportToolStripMenuItem1.Name = "SummaryReportToolStripMenuItem1"
        Me.SummaryReportToolStripMenuItem1.Size = New System.Drawing.Size(184, 38)
        Me.SummaryReportToolStripMenuItem1.Text = "Summary Report"
        '
        'PaymentVoucherToolStripMenuItem2
        '
        Me.PaymentVoucherToolStripMenuItem2.Image = My.Resources.Resources.document_important1
        Me.PaymentVoucherToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PaymentVoucherToolStripMenuItem2.Name = "PaymentVoucherToolStripMenuItem2"
        Me.PaymentVoucherToolStripMenuItem2.Size = New System.Drawing.Size(184, 38)
        Me.PaymentVoucherToolStripMenuItem2.Text = "Payment Voucher"
        '
        'AnalysisReportToolStripMenuItem1
        '
        Me.AnalysisReportToolStripMenuItem1.Image = My.Resources.Resources.document_graph3
        Me.AnalysisReportToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AnalysisReportToolStripMenuItem1.Name = "AnalysisReportToolStripMenuItem1"
        Me.AnalysisReportToolStripMenuItem1.Size = New System.Drawing.Size(184, 38)
        Me.AnalysisReportToolStripMenuItem1.Text = "Analysis Report"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(181, 6)
        '
        'ExportToolStripMenuItem1
        '
        Me.ExportToolStripMenuItem1.Image = My.Resources.Resources.parcel1
        Me.ExportToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportToolStripMenuItem1.Name = "ExportToolStripMenuItem1"
        Me.ExportToolStripMenuItem1.Size = New System.Drawing.Size(184, 38)
        Me.ExportToolStripMenuItem1.Text = "Export / Backup"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForUpdateToolStripMenuItem, Me.AboutToolStripMenuItem3})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.Image = My.Resources.Resources.downloading_updates__1_
        Me.CheckForUpdateToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(128, 38)
        Me.CheckForUpdateToolStripMenuItem.Text = "Update"
        '
        'AboutToolStripMenuItem3
        '
        Me.AboutToolStripMenuItem3.Image = My.Resources.Resources.Information
        Me.AboutToolStripMenuItem3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AboutToolStripMenuItem3.Name = "AboutToolStripMenuItem3"
        Me.AboutToolStripMenuItem3.Size = New System.Drawing.Size(128, 38)
        Me.AboutToolStripMenuItem3.Text = "About"
        '
        'MenuToolStripMenuItem1
        '
        Me.MenuToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewChequeBookToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.MenuToolStripMenuItem1.Name = "MenuToolStripMenuItem1"
        Me.MenuToolStripMenuItem1.Size = New System.Drawing.Size(50, 20)
        Me.MenuToolStripMenuItem1.Text = "Menu"
        '
        'NewChequeBookToolStripMenuItem
        '
        Me.NewChequeBookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewToolStripMenuItem, Me.RemoveToolStripMenuItem})
        Me.NewChequeBookToolStripMenuItem.Name = "NewChequeBookToolStripMenuItem"
        Me.NewChequeBookToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.NewChequeBookToolStripMenuItem.Text = "Cheque book"
        '
        'AddNewToolStripMenuItem
        '
        Me.AddNewToolStripMenuItem.Name = "AddNewToolStripMenuItem"
        Me.AddNewToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.AddNewToolStripMenuItem.Text = "Add new"
        '
        'RemoveToolStripMenuItem
        '
        Me.RemoveToolStripMenuItem.Name = "RemoveToolStripMenuItem"
        Me.RemoveToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.RemoveToolStripMenuItem.Text = "Remove"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(142, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'SettingToolStripMenuItem1
        '
        Me.SettingToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintingToolStripMenuItem, Me.ToolStripSeparator1, Me.FontToolStripMenuItem})
        Me.SettingToolStripMenuItem1.Name = "SettingToolStripMenuItem1"
        Me.SettingToolStripMenuItem1.Size = New System.Drawing.Size(56, 20)
        Me.SettingToolStripMenuItem1.Text = "Setting"
        '
        'PrintingToolStripMenuItem
        '
        Me.PrintingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SToolStripMenuItem})
        Me.PrintingToolStripMenuItem.Name = "PrintingToolStripMenuItem"
        Me.PrintingToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.PrintingToolStripMenuItem.Text = "Printing "
        '
        'SToolStripMenuItem
        '
        Me.SToolStripMenuItem.Name = "SToolStripMenuItem"
        Me.SToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.SToolStripMenuItem.Text = "Calibration"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(142, 6)
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem1, Me.DateFormatToolStripMenuItem})
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.FontToolStripMenuItem.Text = " Cheque style"
        '
        'FontToolStripMenuItem1
        '
        Me.FontToolStripMenuItem1.Name = "FontToolStripMenuItem1"
        Me.FontToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.FontToolStripMenuItem1.Text = "Font"
        '
        'DateFormatToolStripMenuItem
        '
        Me.DateFormatToolStripMenuItem.Name = "DateFormatToolStripMenuItem"
        Me.DateFormatToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.DateFormatToolStripMenuItem.Text = "Date format"
        '
        'ReportToolStripMenuItem1
        '
        Me.ReportToolStripMenuItem1.Name = "ReportToolStripMenuItem1"
        Me.ReportToolStripMenuItem1.Size = New System.Drawing.Size(54, 20)
        Me.ReportToolStripMenuItem1.Text = "Report"
        '
        'PaymentVoucherReportToolStripMenuItem
        '
        Me.PaymentVoucherReportToolStripMenuItem.Name = "PaymentVoucherReportToolStripMenuItem"
        Me.PaymentVoucherReportToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PaymentVoucherReportToolStripMenuItem.Text = "Generate report "
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem2})
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.AboutToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem2
        '
        Me.AboutToolStripMenuItem2.Name = "AboutToolStripMenuItem2"
        Me.AboutToolStripMenuItem2.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem2.Text = "About"
        '
        'MenuToolStripMenuItem
        '
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.MenuToolStripMenuItem.Text = "Menu"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalibrationToolStripMenuItem})
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.SettingToolStripMenuItem.Text = "Setting"
        '
        'CalibrationToolStripMenuItem
        '
        Me.CalibrationToolStripMenuItem.Name = "CalibrationToolStripMenuItem"
        Me.CalibrationToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.CalibrationToolStripMenuItem.Text = "Calibration"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ReportToolStripMenuItem.Text = "Report"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'CellOption
        '
        Me.CellOption.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Delete, Me.SearchByToolStripMenuItem, Me.pvoucherToolStripMenuItem, Me.VoidToolStripMenuItem})
        Me.CellOption.Name = "CellOption"
        Me.CellOption.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.CellOption.Size = New System.Drawing.Size(209, 92)
        '
        'Delete
        '
        Me.Delete.Image = My.Resources.Resources.delicon
        Me.Delete.Name = "Delete"
        Me.Delete.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.Delete.Size = New System.Drawing.Size(208, 22)
        Me.Delete.Text = "Delete"
        '
        'SearchByToolStripMenuItem
        '
        Me.SearchByToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChequeNoToolStripMenuItem, Me.PayeeToolStripMenuItem, Me.AmountToolStripMenuItem, Me.DateToolStripMenuItem})
        Me.SearchByToolStripMenuItem.Image = My.Resources.Resources.document_search
        Me.SearchByToolStripMenuItem.Name = "SearchByToolStripMenuItem"
        Me.SearchByToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.SearchByToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SearchByToolStripMenuItem.Text = "Search By"
        '
        'ChequeNoToolStripMenuItem
        '
        Me.ChequeNoToolStripMenuItem.Name = "ChequeNoToolStripMenuItem"
        Me.ChequeNoToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ChequeNoToolStripMenuItem.Text = "Cheque No."
        '
        'PayeeToolStripMenuItem
        '
        Me.PayeeToolStripMenuItem.Name = "PayeeToolStripMenuItem"
        Me.PayeeToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.PayeeToolStripMenuItem.Text = "Payee"
        '
        'AmountToolStripMenuItem
        '
        Me.AmountToolStripMenuItem.Name = "AmountToolStripMenuItem"
        Me.AmountToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.AmountToolStripMenuItem.Text = "Amount"
        '
        'DateToolStripMenuItem
        '
        Me.DateToolStripMenuItem.Name = "DateToolStripMenuItem"
        Me.DateToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.DateToolStripMenuItem.Text = "Date"
        '
        'pvoucherToolStripMenuItem
        '
        Me.pvoucherToolStripMenuItem.Image = My.Resources.Resources.document_important1
        Me.pvoucherToolStripMenuItem.Name = "pvoucherToolStripMenuItem"
        Me.pvoucherToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.pvoucherToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.pvoucherToolStripMenuItem.Text = "Payment Voucher"
        '
        'VoidToolStripMenuItem
        '
        Me.VoidToolStripMenuItem.Image = My.Resources.Resources.no_entry1
        Me.VoidToolStripMenuItem.Name = "VoidToolStripMenuItem"
        Me.VoidToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.VoidToolStripMenuItem.Text = "Void"
        '
        'favOption
        '
        Me.favOption.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addnew, Me.search, Me.delfav})
        Me.favOption.Name = "favOption"
        Me.favOption.Size = New System.Drawing.Size(150, 70)
        '
        'addnew
        '
        Me.addnew.Name = "addnew"
        Me.addnew.Size = New System.Drawing.Size(149, 22)
        Me.addnew.Text = "Add New"
        '
        'search
        '
        Me.search.Image = My.Resources.Resources.Search
        Me.search.Name = "search"
        Me.search.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.search.Size = New System.Drawing.Size(149, 22)
        Me.search.Text = "Search"
        '
        'delfav
        '
        Me.delfav.Image = My.Resources.Resources.delicon
        Me.delfav.Name = "delfav"
        Me.delfav.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.delfav.Size = New System.Drawing.Size(149, 22)
        Me.delfav.Text = "Delete"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.ShowIcon = False
        Me.PrintPreviewDialog1.Visible = False
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.Controls.Add(Me.MenuStrip1)
        Me.toppanel.Controls.Add(Me.maxL)
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.helpL)
        Me.toppanel.Controls.Add(Me.minL)
        Me.toppanel.Controls.Add(Me.PictureBox1)
        Me.toppanel.Controls.Add(Me.Label29)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1292, 73)
        Me.toppanel.TabIndex = 24
        '
        'maxL
        '
        Me.maxL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxL.AutoSize = True
        Me.maxL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maxL.Font = New System.Drawing.Font("Wingdings", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.maxL.Location = New System.Drawing.Point(1237, 4)
        Me.maxL.Name = "maxL"
        Me.maxL.Size = New System.Drawing.Size(30, 23)
        Me.maxL.TabIndex = 4
        Me.maxL.Text = "p"
        '
        'closeL
        '
        Me.closeL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeL.AutoSize = True
        Me.closeL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closeL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeL.Location = New System.Drawing.Point(1265, 4)
        Me.closeL.Name = "closeL"
        Me.closeL.Size = New System.Drawing.Size(24, 24)
        Me.closeL.TabIndex = 4
        Me.closeL.Text = "X"
        '
        'helpL
        '
        Me.helpL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpL.AutoSize = True
        Me.helpL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.helpL.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpL.Location = New System.Drawing.Point(1252, 27)
        Me.helpL.Name = "helpL"
        Me.helpL.Size = New System.Drawing.Size(37, 20)
        Me.helpL.TabIndex = 3
        Me.helpL.Text = "Help"
        '
        'minL
        '
        Me.minL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.minL.AutoSize = True
        Me.minL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minL.Location = New System.Drawing.Point(1218, 7)
        Me.minL.Name = "minL"
        Me.minL.Size = New System.Drawing.Size(22, 24)
        Me.minL.TabIndex = 3
        Me.minL.Text = "--"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.icon_v1
        Me.PictureBox1.Location = New System.Drawing.Point(7, 6)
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
        Me.Label29.Size = New System.Drawing.Size(310, 28)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "IxbeDex Cheque Writer"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(181, 6)
        '
        'deletedOption
        '
        Me.deletedOption.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveToolStripMenuItem2, Me.RemoveAllToolStripMenuItem})
        Me.deletedOption.Name = "deletedOption"
        Me.deletedOption.Size = New System.Drawing.Size(133, 48)
        '
        'RemoveToolStripMenuItem2
        '
        Me.RemoveToolStripMenuItem2.Image = My.Resources.Resources.delicon
        Me.RemoveToolStripMenuItem2.Name = "RemoveToolStripMenuItem2"
        Me.RemoveToolStripMenuItem2.Size = New System.Drawing.Size(132, 22)
        Me.RemoveToolStripMenuItem2.Text = "Remove"
        '
        'RemoveAllToolStripMenuItem
        '
        Me.RemoveAllToolStripMenuItem.Image = My.Resources.Resources.Delete_icon
        Me.RemoveAllToolStripMenuItem.Name = "RemoveAllToolStripMenuItem"
        Me.RemoveAllToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.RemoveAllToolStripMenuItem.Text = "Remove all"
        '
        'History_record_setDataSet
        '
        Me.History_record_setDataSet.DataSetName = "history_record_setDataSet"
        Me.History_record_setDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'History_recordTableAdapter
        '
        Me.History_recordTableAdapter.ClearBeforeFill = True
        '
        'FavouriteTableAdapter
        '
        Me.FavouriteTableAdapter.ClearBeforeFill = True
        '
        'ChartToolStripMenuItem
        '
        Me.ChartToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.ChartToolStripMenuItem.Image = My.Resources.Resources.document_graph
        Me.ChartToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ChartToolStripMenuItem.Name = "ChartToolStripMenuItem"
        Me.ChartToolStripMenuItem.Size = New System.Drawing.Size(183, 38)
        Me.ChartToolStripMenuItem.Text = "Chart"
        '
        'ExportDataToolStripMenuItem
        '
        Me.ExportDataToolStripMenuItem.Image = My.Resources.Resources.parcel1
        Me.ExportDataToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportDataToolStripMenuItem.Name = "ExportDataToolStripMenuItem"
        Me.ExportDataToolStripMenuItem.Size = New System.Drawing.Size(183, 38)
        Me.ExportDataToolStripMenuItem.Text = "Export data"
        '
        'PaymentVoucherToolStripMenuItem
        '
        Me.PaymentVoucherToolStripMenuItem.Image = My.Resources.Resources.document_important1
        Me.PaymentVoucherToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PaymentVoucherToolStripMenuItem.Name = "PaymentVoucherToolStripMenuItem"
        Me.PaymentVoucherToolStripMenuItem.Size = New System.Drawing.Size(183, 38)
        Me.PaymentVoucherToolStripMenuItem.Text = "Payment voucher"
        '
        'MontlyReportToolStripMenuItem
        '
        Me.MontlyReportToolStripMenuItem.Image = My.Resources.Resources.document_tag1
        Me.MontlyReportToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MontlyReportToolStripMenuItem.Name = "MontlyReportToolStripMenuItem"
        Me.MontlyReportToolStripMenuItem.Size = New System.Drawing.Size(183, 38)
        Me.MontlyReportToolStripMenuItem.Text = "Summary report"
        '
        'SummaryReportToolStripMenuItem
        '
        Me.SummaryReportToolStripMenuItem.Image = My.Resources.Resources.document_tag1
        Me.SummaryReportToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SummaryReportToolStripMenuItem.Name = "SummaryReportToolStripMenuItem"
        Me.SummaryReportToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.SummaryReportToolStripMenuItem.Text = "Summary Report"
        '
        'PaymentVoucherToolStripMenuItem1
        '
        Me.PaymentVoucherToolStripMenuItem1.Image = My.Resources.Resources.document_important1
        Me.PaymentVoucherToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PaymentVoucherToolStripMenuItem1.Name = "PaymentVoucherToolStripMenuItem1"
        Me.PaymentVoucherToolStripMenuItem1.Size = New System.Drawing.Size(184, 38)
        Me.PaymentVoucherToolStripMenuItem1.Text = "Payment Voucher"
        '
        'AnalysisReportToolStripMenuItem
        '
        Me.AnalysisReportToolStripMenuItem.Image = My.Resources.Resources.document_graph3
        Me.AnalysisReportToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AnalysisReportToolStripMenuItem.Name = "AnalysisReportToolStripMenuItem"
        Me.AnalysisReportToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.AnalysisReportToolStripMenuItem.Text = "Analysis Report"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Image = My.Resources.Resources.parcel1
        Me.ExportToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(184, 38)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(819, 696)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(470, 61)
        Me.WebBrowser1.TabIndex = 25
        Me.WebBrowser1.Url = New System.Uri("http://vendor.example/adsupport.html", System.UriKind.Absolute)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser2.Location = New System.Drawing.Point(347, 696)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(470, 61)
        Me.WebBrowser2.TabIndex = 25
        Me.WebBrowser2.Url = New System.Uri("http://vendor.example/adsupport2.html", System.UriKind.Absolute)
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser3.Location = New System.Drawing.Point(4, 696)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScrollBarsEnabled = False
        Me.WebBrowser3.Size = New System.Drawing.Size(341, 61)
        Me.WebBrowser3.TabIndex = 25
        Me.WebBrowser3.Url = New System.Uri("http://vendor.example/adsupport2.html", System.UriKind.Absolute)
        '
        'mainmenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1292, 759)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.WebBrowser3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mainmenu"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = " IxbeDex Cheque Writer"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryrecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.History_record_setDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FavouriteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.CellOption.ResumeLayout(False)
        Me.favOption.ResumeLayout(False)
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.deletedOption.ResumeLayout(False)
        CType(Me.History_record_setDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
