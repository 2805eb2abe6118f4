<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class payvoucher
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(payvoucher))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.cheNoText = New System.Windows.Forms.TextBox()
        Me.chedateText = New System.Windows.Forms.TextBox()
        Me.chePayeeText = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.cdateTxt = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.voidL = New System.Windows.Forms.Label()
        Me.created_label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.voucherID = New System.Windows.Forms.TextBox()
        Me.cheAmntText = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.invo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.item_desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.amnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.itemText = New System.Windows.Forms.TextBox()
        Me.amntText = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.nonDeclarechkbox = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.invoNotxt = New System.Windows.Forms.TextBox()
        Me.rmvItem = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.helpL = New System.Windows.Forms.Label()
        Me.maxL = New System.Windows.Forms.Label()
        Me.closeL = New System.Windows.Forms.Label()
        Me.minL = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.pin = New System.Windows.Forms.Label()
        Me.pv_list_dg = New System.Windows.Forms.DataGridView()
        Me.PvIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaytoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalamntDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PvrecordBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.History_record_setDataSet1 = New Cheque_Printing__prototype.history_record_setDataSet1()
        Me.shwbtn = New System.Windows.Forms.Button()
        Me.showList = New System.Windows.Forms.Label()
        Me.PvrecordTableAdapter = New Cheque_Printing__prototype.history_record_setDataSet1TableAdapters.pvrecordTableAdapter()
        Me.HistoryrecordsetDataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.view = New System.Windows.Forms.ToolStripMenuItem()
        Me.delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.noteTxt = New System.Windows.Forms.TextBox()
        Me.titleTxt = New System.Windows.Forms.TextBox()
        Me.titleNnote = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.toppanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.pv_list_dg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvrecordBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.History_record_setDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistoryrecordsetDataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "pvdataset"
        ReportDataSource1.Value = Nothing
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Cheque_Printing__prototype.Report1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.ReportServerUrl = New System.Uri("", System.UriKind.Relative)
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowContextMenu = False
        Me.ReportViewer1.ShowCredentialPrompts = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowParameterPrompts = False
        Me.ReportViewer1.ShowProgress = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(584, 369)
        Me.ReportViewer1.TabIndex = 0
        '
        'cheNoText
        '
        Me.cheNoText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cheNoText.Enabled = False
        Me.cheNoText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheNoText.Location = New System.Drawing.Point(408, 45)
        Me.cheNoText.Multiline = True
        Me.cheNoText.Name = "cheNoText"
        Me.cheNoText.Size = New System.Drawing.Size(103, 28)
        Me.cheNoText.TabIndex = 1
        '
        'chedateText
        '
        Me.chedateText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.chedateText.Enabled = False
        Me.chedateText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chedateText.Location = New System.Drawing.Point(874, 6)
        Me.chedateText.Multiline = True
        Me.chedateText.Name = "chedateText"
        Me.chedateText.Size = New System.Drawing.Size(129, 28)
        Me.chedateText.TabIndex = 1
        '
        'chePayeeText
        '
        Me.chePayeeText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.chePayeeText.Enabled = False
        Me.chePayeeText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chePayeeText.Location = New System.Drawing.Point(586, 8)
        Me.chePayeeText.Multiline = True
        Me.chePayeeText.Name = "chePayeeText"
        Me.chePayeeText.Size = New System.Drawing.Size(215, 26)
        Me.chePayeeText.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.cdateTxt)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.voidL)
        Me.Panel1.Controls.Add(Me.created_label)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.voucherID)
        Me.Panel1.Controls.Add(Me.cheNoText)
        Me.Panel1.Controls.Add(Me.chedateText)
        Me.Panel1.Controls.Add(Me.cheAmntText)
        Me.Panel1.Controls.Add(Me.chePayeeText)
        Me.Panel1.Location = New System.Drawing.Point(13, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1065, 91)
        Me.Panel1.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.Location = New System.Drawing.Point(22, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 20)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Voucher date :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd  MMMM  yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(145, 44)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(145, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'cdateTxt
        '
        Me.cdateTxt.AutoSize = True
        Me.cdateTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdateTxt.Location = New System.Drawing.Point(142, 16)
        Me.cdateTxt.Name = "cdateTxt"
        Me.cdateTxt.Size = New System.Drawing.Size(39, 16)
        Me.cdateTxt.TabIndex = 8
        Me.cdateTxt.Text = "date"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(825, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Date :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(521, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Amount :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(526, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Payee :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(-162, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Cheque No :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(320, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Voucher No :"
        '
        'voidL
        '
        Me.voidL.AutoSize = True
        Me.voidL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voidL.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voidL.ForeColor = System.Drawing.Color.DarkRed
        Me.voidL.Location = New System.Drawing.Point(874, 42)
        Me.voidL.Name = "voidL"
        Me.voidL.Size = New System.Drawing.Size(125, 44)
        Me.voidL.TabIndex = 3
        Me.voidL.Text = "VOID "
        '
        'created_label
        '
        Me.created_label.AutoSize = True
        Me.created_label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.created_label.ForeColor = System.Drawing.Color.Green
        Me.created_label.Location = New System.Drawing.Point(22, 12)
        Me.created_label.Name = "created_label"
        Me.created_label.Size = New System.Drawing.Size(96, 20)
        Me.created_label.TabIndex = 3
        Me.created_label.Text = "Created on :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(324, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Cheque No :"
        '
        'voucherID
        '
        Me.voucherID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.voucherID.Enabled = False
        Me.voucherID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.voucherID.Location = New System.Drawing.Point(408, 8)
        Me.voucherID.Multiline = True
        Me.voucherID.Name = "voucherID"
        Me.voucherID.Size = New System.Drawing.Size(105, 28)
        Me.voucherID.TabIndex = 1
        '
        'cheAmntText
        '
        Me.cheAmntText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cheAmntText.Enabled = False
        Me.cheAmntText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cheAmntText.Location = New System.Drawing.Point(586, 45)
        Me.cheAmntText.Multiline = True
        Me.cheAmntText.Name = "cheAmntText"
        Me.cheAmntText.Size = New System.Drawing.Size(215, 27)
        Me.cheAmntText.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(622, 153)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Preview "
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.invo, Me.item_desc, Me.amnt})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.Location = New System.Drawing.Point(338, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(414, 141)
        Me.DataGridView1.TabIndex = 7
        '
        'invo
        '
        Me.invo.HeaderText = "Invoice No."
        Me.invo.Name = "invo"
        '
        'item_desc
        '
        Me.item_desc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.item_desc.HeaderText = "Item"
        Me.item_desc.Name = "item_desc"
        '
        'amnt
        '
        Me.amnt.FillWeight = 25.0!
        Me.amnt.HeaderText = "Amount"
        Me.amnt.Name = "amnt"
        Me.amnt.Width = 130
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(237, 150)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Add "
        Me.Button1.UseVisualStyleBackColor = True
        '
        'itemText
        '
        Me.itemText.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.itemText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.itemText.Location = New System.Drawing.Point(75, 53)
        Me.itemText.Multiline = True
        Me.itemText.Name = "itemText"
        Me.itemText.Size = New System.Drawing.Size(237, 53)
        Me.itemText.TabIndex = 3
        '
        'amntText
        '
        Me.amntText.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.amntText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.amntText.Location = New System.Drawing.Point(75, 112)
        Me.amntText.Name = "amntText"
        Me.amntText.Size = New System.Drawing.Size(237, 20)
        Me.amntText.TabIndex = 4
        Me.amntText.Text = "0.00"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.nonDeclarechkbox)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.rmvItem)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.DataGridView1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(756, 183)
        Me.Panel4.TabIndex = 9
        '
        'nonDeclarechkbox
        '
        Me.nonDeclarechkbox.AutoSize = True
        Me.nonDeclarechkbox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nonDeclarechkbox.Location = New System.Drawing.Point(338, 158)
        Me.nonDeclarechkbox.Name = "nonDeclarechkbox"
        Me.nonDeclarechkbox.Size = New System.Drawing.Size(141, 17)
        Me.nonDeclarechkbox.TabIndex = 14
        Me.nonDeclarechkbox.Text = "Show Unspecific amount"
        Me.nonDeclarechkbox.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.itemText)
        Me.Panel2.Controls.Add(Me.invoNotxt)
        Me.Panel2.Controls.Add(Me.amntText)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(321, 181)
        Me.Panel2.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Invoice No :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 118)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Amount :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Description :"
        '
        'invoNotxt
        '
        Me.invoNotxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.invoNotxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.invoNotxt.Location = New System.Drawing.Point(75, 18)
        Me.invoNotxt.Name = "invoNotxt"
        Me.invoNotxt.Size = New System.Drawing.Size(237, 20)
        Me.invoNotxt.TabIndex = 2
        '
        'rmvItem
        '
        Me.rmvItem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.rmvItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rmvItem.Location = New System.Drawing.Point(517, 152)
        Me.rmvItem.Name = "rmvItem"
        Me.rmvItem.Size = New System.Drawing.Size(86, 23)
        Me.rmvItem.TabIndex = 12
        Me.rmvItem.Text = "Remove Item "
        Me.rmvItem.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(962, 714)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(117, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Save "
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(851, 714)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "Back"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.Controls.Add(Me.helpL)
        Me.toppanel.Controls.Add(Me.maxL)
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.minL)
        Me.toppanel.Controls.Add(Me.PictureBox1)
        Me.toppanel.Controls.Add(Me.Label9)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.ForeColor = System.Drawing.Color.DimGray
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1090, 47)
        Me.toppanel.TabIndex = 11
        '
        'helpL
        '
        Me.helpL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpL.AutoSize = True
        Me.helpL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.helpL.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpL.ForeColor = System.Drawing.Color.Black
        Me.helpL.Location = New System.Drawing.Point(1049, 25)
        Me.helpL.Name = "helpL"
        Me.helpL.Size = New System.Drawing.Size(37, 20)
        Me.helpL.TabIndex = 14
        Me.helpL.Text = "Help"
        '
        'maxL
        '
        Me.maxL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxL.AutoSize = True
        Me.maxL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maxL.Font = New System.Drawing.Font("Wingdings", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.maxL.ForeColor = System.Drawing.Color.Black
        Me.maxL.Location = New System.Drawing.Point(1036, 4)
        Me.maxL.Name = "maxL"
        Me.maxL.Size = New System.Drawing.Size(30, 23)
        Me.maxL.TabIndex = 8
        Me.maxL.Text = "p"
        '
        'closeL
        '
        Me.closeL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeL.AutoSize = True
        Me.closeL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closeL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeL.ForeColor = System.Drawing.Color.Black
        Me.closeL.Location = New System.Drawing.Point(1063, 3)
        Me.closeL.Name = "closeL"
        Me.closeL.Size = New System.Drawing.Size(24, 24)
        Me.closeL.TabIndex = 13
        Me.closeL.Text = "X"
        '
        'minL
        '
        Me.minL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.minL.AutoSize = True
        Me.minL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minL.ForeColor = System.Drawing.Color.Black
        Me.minL.Location = New System.Drawing.Point(1015, 7)
        Me.minL.Name = "minL"
        Me.minL.Size = New System.Drawing.Size(22, 24)
        Me.minL.TabIndex = 12
        Me.minL.Text = "--"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.document_important1
        Me.PictureBox1.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 38)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Eras Bold ITC", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.LightGray
        Me.Label9.Location = New System.Drawing.Point(46, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(226, 28)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Payment Voucher"
        '
        'Timer1
        '
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(12, 339)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Gray
        Me.SplitContainer1.Panel1.Controls.Add(Me.pin)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pv_list_dg)
        Me.SplitContainer1.Panel1.Controls.Add(Me.shwbtn)
        Me.SplitContainer1.Panel1.Padding = New System.Windows.Forms.Padding(3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1067, 369)
        Me.SplitContainer1.SplitterDistance = 479
        Me.SplitContainer1.TabIndex = 12
        '
        'pin
        '
        Me.pin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pin.AutoSize = True
        Me.pin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pin.Font = New System.Drawing.Font("Webdings", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.pin.ForeColor = System.Drawing.Color.White
        Me.pin.Location = New System.Drawing.Point(10, 343)
        Me.pin.Name = "pin"
        Me.pin.Size = New System.Drawing.Size(30, 24)
        Me.pin.TabIndex = 11
        Me.pin.Text = "ë"
        '
        'pv_list_dg
        '
        Me.pv_list_dg.AllowUserToAddRows = False
        Me.pv_list_dg.AllowUserToDeleteRows = False
        Me.pv_list_dg.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightCyan
        Me.pv_list_dg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.pv_list_dg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pv_list_dg.AutoGenerateColumns = False
        Me.pv_list_dg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.pv_list_dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.pv_list_dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PvIDDataGridViewTextBoxColumn, Me.CheNoDataGridViewTextBoxColumn, Me.PaytoDataGridViewTextBoxColumn, Me.TotalamntDataGridViewTextBoxColumn, Me.CdateDataGridViewTextBoxColumn})
        Me.pv_list_dg.DataSource = Me.PvrecordBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.pv_list_dg.DefaultCellStyle = DataGridViewCellStyle6
        Me.pv_list_dg.Location = New System.Drawing.Point(3, 3)
        Me.pv_list_dg.MultiSelect = False
        Me.pv_list_dg.Name = "pv_list_dg"
        Me.pv_list_dg.ReadOnly = True
        Me.pv_list_dg.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.pv_list_dg.RowHeadersVisible = False
        Me.pv_list_dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.pv_list_dg.ShowCellErrors = False
        Me.pv_list_dg.ShowCellToolTips = False
        Me.pv_list_dg.ShowEditingIcon = False
        Me.pv_list_dg.ShowRowErrors = False
        Me.pv_list_dg.Size = New System.Drawing.Size(473, 339)
        Me.pv_list_dg.TabIndex = 0
        '
        'PvIDDataGridViewTextBoxColumn
        '
        Me.PvIDDataGridViewTextBoxColumn.DataPropertyName = "pvID"
        Me.PvIDDataGridViewTextBoxColumn.HeaderText = "Voucher No."
        Me.PvIDDataGridViewTextBoxColumn.Name = "PvIDDataGridViewTextBoxColumn"
        Me.PvIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.PvIDDataGridViewTextBoxColumn.Width = 90
        '
        'CheNoDataGridViewTextBoxColumn
        '
        Me.CheNoDataGridViewTextBoxColumn.DataPropertyName = "cheNo"
        Me.CheNoDataGridViewTextBoxColumn.HeaderText = "Cheque No"
        Me.CheNoDataGridViewTextBoxColumn.Name = "CheNoDataGridViewTextBoxColumn"
        Me.CheNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.CheNoDataGridViewTextBoxColumn.Width = 90
        '
        'PaytoDataGridViewTextBoxColumn
        '
        Me.PaytoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PaytoDataGridViewTextBoxColumn.DataPropertyName = "payto"
        Me.PaytoDataGridViewTextBoxColumn.HeaderText = "Pay to"
        Me.PaytoDataGridViewTextBoxColumn.Name = "PaytoDataGridViewTextBoxColumn"
        Me.PaytoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TotalamntDataGridViewTextBoxColumn
        '
        Me.TotalamntDataGridViewTextBoxColumn.DataPropertyName = "totalamnt"
        Me.TotalamntDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.TotalamntDataGridViewTextBoxColumn.Name = "TotalamntDataGridViewTextBoxColumn"
        Me.TotalamntDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalamntDataGridViewTextBoxColumn.Width = 80
        '
        'CdateDataGridViewTextBoxColumn
        '
        Me.CdateDataGridViewTextBoxColumn.DataPropertyName = "c_date"
        Me.CdateDataGridViewTextBoxColumn.HeaderText = "Created on"
        Me.CdateDataGridViewTextBoxColumn.Name = "CdateDataGridViewTextBoxColumn"
        Me.CdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PvrecordBindingSource
        '
        Me.PvrecordBindingSource.DataMember = "pvrecord"
        Me.PvrecordBindingSource.DataSource = Me.History_record_setDataSet1
        '
        'History_record_setDataSet1
        '
        Me.History_record_setDataSet1.DataSetName = "history_record_setDataSet1"
        Me.History_record_setDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'shwbtn
        '
        Me.shwbtn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shwbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.shwbtn.Location = New System.Drawing.Point(393, 345)
        Me.shwbtn.Name = "shwbtn"
        Me.shwbtn.Size = New System.Drawing.Size(84, 23)
        Me.shwbtn.TabIndex = 10
        Me.shwbtn.Text = "View"
        Me.shwbtn.UseVisualStyleBackColor = True
        '
        'showList
        '
        Me.showList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.showList.AutoSize = True
        Me.showList.Location = New System.Drawing.Point(12, 719)
        Me.showList.Name = "showList"
        Me.showList.Size = New System.Drawing.Size(77, 13)
        Me.showList.TabIndex = 13
        Me.showList.Text = "▲ Voucher list"
        '
        'PvrecordTableAdapter
        '
        Me.PvrecordTableAdapter.ClearBeforeFill = True
        '
        'HistoryrecordsetDataSet1BindingSource
        '
        Me.HistoryrecordsetDataSet1BindingSource.DataSource = Me.History_record_setDataSet1
        Me.HistoryrecordsetDataSet1BindingSource.Position = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.view, Me.delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(108, 48)
        '
        'view
        '
        Me.view.Name = "view"
        Me.view.Size = New System.Drawing.Size(107, 22)
        Me.view.Text = "View"
        '
        'delete
        '
        Me.delete.Name = "delete"
        Me.delete.Size = New System.Drawing.Size(107, 22)
        Me.delete.Text = "Delete"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.Location = New System.Drawing.Point(40, 148)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label12)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label11)
        Me.SplitContainer2.Panel1.Controls.Add(Me.noteTxt)
        Me.SplitContainer2.Panel1.Controls.Add(Me.titleTxt)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainer2.Size = New System.Drawing.Size(1038, 183)
        Me.SplitContainer2.SplitterDistance = 278
        Me.SplitContainer2.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Title :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Note :"
        '
        'noteTxt
        '
        Me.noteTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.noteTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.noteTxt.Location = New System.Drawing.Point(47, 52)
        Me.noteTxt.Multiline = True
        Me.noteTxt.Name = "noteTxt"
        Me.noteTxt.Size = New System.Drawing.Size(220, 123)
        Me.noteTxt.TabIndex = 0
        '
        'titleTxt
        '
        Me.titleTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.titleTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.titleTxt.Location = New System.Drawing.Point(47, 18)
        Me.titleTxt.Name = "titleTxt"
        Me.titleTxt.Size = New System.Drawing.Size(220, 20)
        Me.titleTxt.TabIndex = 0
        '
        'titleNnote
        '
        Me.titleNnote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.titleNnote.Font = New System.Drawing.Font("Wingdings 2", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.titleNnote.Location = New System.Drawing.Point(12, 148)
        Me.titleNnote.Name = "titleNnote"
        Me.titleNnote.Size = New System.Drawing.Size(22, 182)
        Me.titleNnote.TabIndex = 15
        Me.titleNnote.Text = "!"
        Me.titleNnote.UseVisualStyleBackColor = True
        '
        'payvoucher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1090, 745)
        Me.Controls.Add(Me.titleNnote)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Controls.Add(Me.showList)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "payvoucher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Payment Voucher"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.pv_list_dg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PvrecordBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.History_record_setDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistoryrecordsetDataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents cheNoText As System.Windows.Forms.TextBox
    Friend WithEvents chedateText As System.Windows.Forms.TextBox
    Friend WithEvents chePayeeText As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents cheAmntText As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents itemText As System.Windows.Forms.TextBox
    Friend WithEvents amntText As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents created_label As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents voidL As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents invoNotxt As System.Windows.Forms.TextBox
    Friend WithEvents invo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents item_desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents amnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rmvItem As System.Windows.Forms.Button
    Friend WithEvents nonDeclarechkbox As System.Windows.Forms.CheckBox
    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents minL As System.Windows.Forms.Label
    Friend WithEvents maxL As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents helpL As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents pv_list_dg As System.Windows.Forms.DataGridView
    Friend WithEvents shwbtn As System.Windows.Forms.Button
    Friend WithEvents showList As System.Windows.Forms.Label
    Friend WithEvents History_record_setDataSet1 As Cheque_Printing__prototype.history_record_setDataSet1
    Friend WithEvents PvrecordBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PvrecordTableAdapter As Cheque_Printing__prototype.history_record_setDataSet1TableAdapters.pvrecordTableAdapter
    Friend WithEvents HistoryrecordsetDataSet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents voucherID As System.Windows.Forms.TextBox
    Friend WithEvents cdateTxt As System.Windows.Forms.Label
    Friend WithEvents pin As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents view As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PvIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaytoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalamntDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents noteTxt As System.Windows.Forms.TextBox
    Friend WithEvents titleTxt As System.Windows.Forms.TextBox
    Private WithEvents titleNnote As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
End Class
