<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class analysisReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(analysisReport))
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.voidc = New System.Windows.Forms.CheckBox()
        Me.chequeD = New System.Windows.Forms.RadioButton()
        Me.createdD = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.alltimechk = New System.Windows.Forms.CheckBox()
        Me.toDT = New System.Windows.Forms.DateTimePicker()
        Me.searchPayeeCB = New System.Windows.Forms.ComboBox()
        Me.fromDT = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chartFormCB = New System.Windows.Forms.ComboBox()
        Me.Type = New System.Windows.Forms.ComboBox()
        Me.chebookCB = New System.Windows.Forms.ComboBox()
        Me.generateBTN = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.titleTXT = New System.Windows.Forms.TextBox()
        Me.NTitleTXT = New System.Windows.Forms.TextBox()
        Me.descripTXT = New System.Windows.Forms.TextBox()
        Me.hideinfo = New System.Windows.Forms.CheckBox()
        Me.hidechebook = New System.Windows.Forms.CheckBox()
        Me.cusTitleCK = New System.Windows.Forms.CheckBox()
        Me.NoteCK = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.maxL = New System.Windows.Forms.Label()
        Me.closeL = New System.Windows.Forms.Label()
        Me.minL = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toppanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.voidc)
        Me.Panel3.Controls.Add(Me.chequeD)
        Me.Panel3.Controls.Add(Me.createdD)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.alltimechk)
        Me.Panel3.Controls.Add(Me.toDT)
        Me.Panel3.Controls.Add(Me.searchPayeeCB)
        Me.Panel3.Controls.Add(Me.fromDT)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.chartFormCB)
        Me.Panel3.Controls.Add(Me.Type)
        Me.Panel3.Controls.Add(Me.chebookCB)
        Me.Panel3.Location = New System.Drawing.Point(12, 55)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(353, 259)
        Me.Panel3.TabIndex = 12
        '
        'voidc
        '
        Me.voidc.AutoSize = True
        Me.voidc.Location = New System.Drawing.Point(170, 232)
        Me.voidc.Name = "voidc"
        Me.voidc.Size = New System.Drawing.Size(137, 17)
        Me.voidc.TabIndex = 16
        Me.voidc.Text = "Include Voided Cheque"
        Me.voidc.UseVisualStyleBackColor = True
        '
        'chequeD
        '
        Me.chequeD.AutoSize = True
        Me.chequeD.Location = New System.Drawing.Point(151, 134)
        Me.chequeD.Name = "chequeD"
        Me.chequeD.Size = New System.Drawing.Size(86, 17)
        Me.chequeD.TabIndex = 15
        Me.chequeD.TabStop = True
        Me.chequeD.Text = "Cheque date"
        Me.chequeD.UseVisualStyleBackColor = True
        '
        'createdD
        '
        Me.createdD.AutoSize = True
        Me.createdD.Location = New System.Drawing.Point(59, 134)
        Me.createdD.Name = "createdD"
        Me.createdD.Size = New System.Drawing.Size(86, 17)
        Me.createdD.TabIndex = 14
        Me.createdD.TabStop = True
        Me.createdD.Text = "Created date"
        Me.createdD.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(317, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "--------------Filter----------------------------------------------------------------------------------"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(57, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "By :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Cheque Book : "
        '
        'alltimechk
        '
        Me.alltimechk.AutoSize = True
        Me.alltimechk.Location = New System.Drawing.Point(248, 135)
        Me.alltimechk.Name = "alltimechk"
        Me.alltimechk.Size = New System.Drawing.Size(59, 17)
        Me.alltimechk.TabIndex = 11
        Me.alltimechk.Text = "All time"
        Me.alltimechk.UseVisualStyleBackColor = True
        '
        'toDT
        '
        Me.toDT.CustomFormat = "dd/MM/yyyy"
        Me.toDT.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.toDT.Location = New System.Drawing.Point(98, 103)
        Me.toDT.Name = "toDT"
        Me.toDT.Size = New System.Drawing.Size(200, 20)
        Me.toDT.TabIndex = 7
        '
        'searchPayeeCB
        '
        Me.searchPayeeCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.searchPayeeCB.FormattingEnabled = True
        Me.searchPayeeCB.Location = New System.Drawing.Point(98, 205)
        Me.searchPayeeCB.Name = "searchPayeeCB"
        Me.searchPayeeCB.Size = New System.Drawing.Size(209, 21)
        Me.searchPayeeCB.TabIndex = 10
        '
        'fromDT
        '
        Me.fromDT.CustomFormat = "dd/MM/yyyy"
        Me.fromDT.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.fromDT.Location = New System.Drawing.Point(98, 77)
        Me.fromDT.Name = "fromDT"
        Me.fromDT.Size = New System.Drawing.Size(200, 20)
        Me.fromDT.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(47, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "From :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(49, 205)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Payee :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(56, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "To :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Format :"
        '
        'chartFormCB
        '
        Me.chartFormCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.chartFormCB.FormattingEnabled = True
        Me.chartFormCB.Items.AddRange(New Object() {"Chart", "Bar", "Pie", "Pyramid rank", "Line graph"})
        Me.chartFormCB.Location = New System.Drawing.Point(98, 8)
        Me.chartFormCB.Name = "chartFormCB"
        Me.chartFormCB.Size = New System.Drawing.Size(121, 21)
        Me.chartFormCB.TabIndex = 6
        '
        'Type
        '
        Me.Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Type.FormattingEnabled = True
        Me.Type.Items.AddRange(New Object() {"Total Amount ", "Each Amount", "Cheque count"})
        Me.Type.Location = New System.Drawing.Point(98, 35)
        Me.Type.Name = "Type"
        Me.Type.Size = New System.Drawing.Size(121, 21)
        Me.Type.TabIndex = 6
        '
        'chebookCB
        '
        Me.chebookCB.BackColor = System.Drawing.SystemColors.Control
        Me.chebookCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.chebookCB.FormattingEnabled = True
        Me.chebookCB.Location = New System.Drawing.Point(98, 178)
        Me.chebookCB.Name = "chebookCB"
        Me.chebookCB.Size = New System.Drawing.Size(209, 21)
        Me.chebookCB.TabIndex = 6
        '
        'generateBTN
        '
        Me.generateBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.generateBTN.Location = New System.Drawing.Point(293, 624)
        Me.generateBTN.Name = "generateBTN"
        Me.generateBTN.Size = New System.Drawing.Size(75, 23)
        Me.generateBTN.TabIndex = 2
        Me.generateBTN.Text = "Generate"
        Me.generateBTN.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.BackColor = System.Drawing.Color.Gainsboro
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowCredentialPrompts = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowParameterPrompts = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(726, 591)
        Me.ReportViewer1.TabIndex = 13
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.titleTXT)
        Me.Panel2.Controls.Add(Me.NTitleTXT)
        Me.Panel2.Controls.Add(Me.descripTXT)
        Me.Panel2.Controls.Add(Me.hideinfo)
        Me.Panel2.Controls.Add(Me.hidechebook)
        Me.Panel2.Controls.Add(Me.cusTitleCK)
        Me.Panel2.Controls.Add(Me.NoteCK)
        Me.Panel2.Location = New System.Drawing.Point(12, 320)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(353, 298)
        Me.Panel2.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(35, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Description:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(39, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Note Title :"
        '
        'titleTXT
        '
        Me.titleTXT.Location = New System.Drawing.Point(120, 50)
        Me.titleTXT.Name = "titleTXT"
        Me.titleTXT.Size = New System.Drawing.Size(218, 20)
        Me.titleTXT.TabIndex = 1
        '
        'NTitleTXT
        '
        Me.NTitleTXT.Location = New System.Drawing.Point(120, 124)
        Me.NTitleTXT.Name = "NTitleTXT"
        Me.NTitleTXT.Size = New System.Drawing.Size(222, 20)
        Me.NTitleTXT.TabIndex = 1
        '
        'descripTXT
        '
        Me.descripTXT.Location = New System.Drawing.Point(120, 160)
        Me.descripTXT.Multiline = True
        Me.descripTXT.Name = "descripTXT"
        Me.descripTXT.Size = New System.Drawing.Size(222, 118)
        Me.descripTXT.TabIndex = 1
        '
        'hideinfo
        '
        Me.hideinfo.AutoSize = True
        Me.hideinfo.Location = New System.Drawing.Point(190, 18)
        Me.hideinfo.Name = "hideinfo"
        Me.hideinfo.Size = New System.Drawing.Size(98, 17)
        Me.hideinfo.TabIndex = 0
        Me.hideinfo.Text = "Hide report info"
        Me.hideinfo.UseVisualStyleBackColor = True
        '
        'hidechebook
        '
        Me.hidechebook.AutoSize = True
        Me.hidechebook.Location = New System.Drawing.Point(24, 18)
        Me.hidechebook.Name = "hidechebook"
        Me.hidechebook.Size = New System.Drawing.Size(143, 17)
        Me.hidechebook.TabIndex = 0
        Me.hidechebook.Text = "Hide cheque book name"
        Me.hidechebook.UseVisualStyleBackColor = True
        '
        'cusTitleCK
        '
        Me.cusTitleCK.AutoSize = True
        Me.cusTitleCK.Location = New System.Drawing.Point(24, 50)
        Me.cusTitleCK.Name = "cusTitleCK"
        Me.cusTitleCK.Size = New System.Drawing.Size(90, 17)
        Me.cusTitleCK.TabIndex = 0
        Me.cusTitleCK.Text = "Custom Title :"
        Me.cusTitleCK.UseVisualStyleBackColor = True
        '
        'NoteCK
        '
        Me.NoteCK.AutoSize = True
        Me.NoteCK.Location = New System.Drawing.Point(24, 91)
        Me.NoteCK.Name = "NoteCK"
        Me.NoteCK.Size = New System.Drawing.Size(74, 17)
        Me.NoteCK.TabIndex = 0
        Me.NoteCK.Text = "Add Note "
        Me.NoteCK.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ReportViewer1)
        Me.Panel1.Location = New System.Drawing.Point(374, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(728, 592)
        Me.Panel1.TabIndex = 15
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.document_graph3
        Me.PictureBox1.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(37, 38)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Eras Bold ITC", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.LightGray
        Me.Label7.Location = New System.Drawing.Point(46, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(204, 28)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Analysis Report"
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.Controls.Add(Me.maxL)
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.minL)
        Me.toppanel.Controls.Add(Me.PictureBox1)
        Me.toppanel.Controls.Add(Me.Label7)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1114, 47)
        Me.toppanel.TabIndex = 16
        '
        'maxL
        '
        Me.maxL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxL.AutoSize = True
        Me.maxL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maxL.Font = New System.Drawing.Font("Wingdings", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.maxL.Location = New System.Drawing.Point(1061, 3)
        Me.maxL.Name = "maxL"
        Me.maxL.Size = New System.Drawing.Size(30, 23)
        Me.maxL.TabIndex = 5
        Me.maxL.Text = "p"
        '
        'closeL
        '
        Me.closeL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeL.AutoSize = True
        Me.closeL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closeL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeL.Location = New System.Drawing.Point(1087, 3)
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
        Me.minL.Location = New System.Drawing.Point(1044, 6)
        Me.minL.Name = "minL"
        Me.minL.Size = New System.Drawing.Size(22, 24)
        Me.minL.TabIndex = 3
        Me.minL.Text = "--"
        '
        'analysisReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1114, 659)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.generateBTN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1026, 600)
        Me.Name = "analysisReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "analysisReport"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents searchPayeeCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents toDT As System.Windows.Forms.DateTimePicker
    Friend WithEvents fromDT As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents generateBTN As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chartFormCB As System.Windows.Forms.ComboBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents alltimechk As System.Windows.Forms.CheckBox
    Friend WithEvents chebookCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Type As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents titleTXT As System.Windows.Forms.TextBox
    Friend WithEvents NTitleTXT As System.Windows.Forms.TextBox
    Friend WithEvents descripTXT As System.Windows.Forms.TextBox
    Friend WithEvents cusTitleCK As System.Windows.Forms.CheckBox
    Friend WithEvents NoteCK As System.Windows.Forms.CheckBox
    Friend WithEvents hideinfo As System.Windows.Forms.CheckBox
    Friend WithEvents hidechebook As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents minL As System.Windows.Forms.Label
    Friend WithEvents maxL As System.Windows.Forms.Label
    Friend WithEvents chequeD As System.Windows.Forms.RadioButton
    Friend WithEvents createdD As System.Windows.Forms.RadioButton
    Friend WithEvents voidc As System.Windows.Forms.CheckBox
End Class
