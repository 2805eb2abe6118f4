<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reportsum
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reportsum))
        Me.dateFrom = New System.Windows.Forms.DateTimePicker()
        Me.dateTo = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.genBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.voidc = New System.Windows.Forms.CheckBox()
        Me.chequeD = New System.Windows.Forms.RadioButton()
        Me.createdD = New System.Windows.Forms.RadioButton()
        Me.byPayeeCB = New System.Windows.Forms.ComboBox()
        Me.byAccCB = New System.Windows.Forms.ComboBox()
        Me.alltime = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.maxL = New System.Windows.Forms.Label()
        Me.closeL = New System.Windows.Forms.Label()
        Me.minL = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toppanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'dateFrom
        '
        Me.dateFrom.CustomFormat = "dd/MM/yyyy"
        Me.dateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateFrom.Location = New System.Drawing.Point(97, 44)
        Me.dateFrom.Name = "dateFrom"
        Me.dateFrom.Size = New System.Drawing.Size(214, 20)
        Me.dateFrom.TabIndex = 0
        '
        'dateTo
        '
        Me.dateTo.CustomFormat = "dd/MM/yyyy"
        Me.dateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateTo.Location = New System.Drawing.Point(97, 72)
        Me.dateTo.Name = "dateTo"
        Me.dateTo.Size = New System.Drawing.Size(214, 20)
        Me.dateTo.TabIndex = 0
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer1.Location = New System.Drawing.Point(6, 224)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowCredentialPrompts = False
        Me.ReportViewer1.ShowDocumentMapButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowParameterPrompts = False
        Me.ReportViewer1.ShowPromptAreaButton = False
        Me.ReportViewer1.ShowRefreshButton = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(700, 426)
        Me.ReportViewer1.TabIndex = 1
        '
        'genBtn
        '
        Me.genBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.genBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.genBtn.Location = New System.Drawing.Point(536, 112)
        Me.genBtn.Name = "genBtn"
        Me.genBtn.Size = New System.Drawing.Size(105, 25)
        Me.genBtn.TabIndex = 2
        Me.genBtn.Text = "Generate"
        Me.genBtn.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.voidc)
        Me.Panel1.Controls.Add(Me.chequeD)
        Me.Panel1.Controls.Add(Me.createdD)
        Me.Panel1.Controls.Add(Me.byPayeeCB)
        Me.Panel1.Controls.Add(Me.byAccCB)
        Me.Panel1.Controls.Add(Me.alltime)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.genBtn)
        Me.Panel1.Controls.Add(Me.dateFrom)
        Me.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.Panel1.Controls.Add(Me.dateTo)
        Me.Panel1.Location = New System.Drawing.Point(6, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(700, 153)
        Me.Panel1.TabIndex = 3
        '
        'voidc
        '
        Me.voidc.AutoSize = True
        Me.voidc.Location = New System.Drawing.Point(504, 80)
        Me.voidc.Name = "voidc"
        Me.voidc.Size = New System.Drawing.Size(137, 17)
        Me.voidc.TabIndex = 8
        Me.voidc.Text = "Include Voided Cheque"
        Me.voidc.UseVisualStyleBackColor = True
        '
        'chequeD
        '
        Me.chequeD.AutoSize = True
        Me.chequeD.Location = New System.Drawing.Point(155, 112)
        Me.chequeD.Name = "chequeD"
        Me.chequeD.Size = New System.Drawing.Size(86, 17)
        Me.chequeD.TabIndex = 7
        Me.chequeD.TabStop = True
        Me.chequeD.Text = "Cheque date"
        Me.chequeD.UseVisualStyleBackColor = True
        '
        'createdD
        '
        Me.createdD.AutoSize = True
        Me.createdD.Location = New System.Drawing.Point(52, 112)
        Me.createdD.Name = "createdD"
        Me.createdD.Size = New System.Drawing.Size(86, 17)
        Me.createdD.TabIndex = 7
        Me.createdD.TabStop = True
        Me.createdD.Text = "Created date"
        Me.createdD.UseVisualStyleBackColor = True
        '
        'byPayeeCB
        '
        Me.byPayeeCB.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.byPayeeCB.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.byPayeeCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.byPayeeCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.byPayeeCB.FormattingEnabled = True
        Me.byPayeeCB.Items.AddRange(New Object() {"All"})
        Me.byPayeeCB.Location = New System.Drawing.Point(435, 48)
        Me.byPayeeCB.Name = "byPayeeCB"
        Me.byPayeeCB.Size = New System.Drawing.Size(206, 21)
        Me.byPayeeCB.TabIndex = 6
        '
        'byAccCB
        '
        Me.byAccCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.byAccCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.byAccCB.FormattingEnabled = True
        Me.byAccCB.Items.AddRange(New Object() {"All"})
        Me.byAccCB.Location = New System.Drawing.Point(435, 13)
        Me.byAccCB.Name = "byAccCB"
        Me.byAccCB.Size = New System.Drawing.Size(206, 21)
        Me.byAccCB.TabIndex = 6
        '
        'alltime
        '
        Me.alltime.AutoSize = True
        Me.alltime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.alltime.Location = New System.Drawing.Point(252, 112)
        Me.alltime.Name = "alltime"
        Me.alltime.Size = New System.Drawing.Size(59, 17)
        Me.alltime.TabIndex = 5
        Me.alltime.Text = "All time "
        Me.alltime.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(376, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Payee :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(366, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Account :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(59, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "To :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(49, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "From :"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.document_tag1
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
        Me.Label9.ForeColor = System.Drawing.Color.Silver
        Me.Label9.Location = New System.Drawing.Point(46, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 28)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Account Summary"
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.toppanel.Controls.Add(Me.maxL)
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.minL)
        Me.toppanel.Controls.Add(Me.PictureBox1)
        Me.toppanel.Controls.Add(Me.Label9)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(713, 47)
        Me.toppanel.TabIndex = 12
        '
        'maxL
        '
        Me.maxL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.maxL.AutoSize = True
        Me.maxL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.maxL.Font = New System.Drawing.Font("Wingdings", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.maxL.Location = New System.Drawing.Point(659, 2)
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
        Me.closeL.Location = New System.Drawing.Point(685, 2)
        Me.closeL.Name = "closeL"
        Me.closeL.Size = New System.Drawing.Size(24, 24)
        Me.closeL.TabIndex = 2
        Me.closeL.Text = "X"
        '
        'minL
        '
        Me.minL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.minL.AutoSize = True
        Me.minL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minL.Location = New System.Drawing.Point(640, 5)
        Me.minL.Name = "minL"
        Me.minL.Size = New System.Drawing.Size(22, 24)
        Me.minL.TabIndex = 2
        Me.minL.Text = "--"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(97, 11)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(214, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Generate date :"
        '
        'reportsum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(713, 662)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "reportsum"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Account Summary"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents genBtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents byPayeeCB As System.Windows.Forms.ComboBox
    Friend WithEvents byAccCB As System.Windows.Forms.ComboBox
    Friend WithEvents alltime As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents minL As System.Windows.Forms.Label
    Friend WithEvents maxL As System.Windows.Forms.Label
    Friend WithEvents chequeD As System.Windows.Forms.RadioButton
    Friend WithEvents createdD As System.Windows.Forms.RadioButton
    Friend WithEvents voidc As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
End Class
