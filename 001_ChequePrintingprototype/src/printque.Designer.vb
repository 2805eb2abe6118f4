<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class printque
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ChebookDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PayeeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmntDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintqBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.History_record_setDataSet1 = New Cheque_Printing__prototype.history_record_setDataSet1()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.helpL = New System.Windows.Forms.Label()
        Me.closeL = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.generateBTN = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PrintqTableAdapter = New Cheque_Printing__prototype.history_record_setDataSet1TableAdapters.printqTableAdapter()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintqBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.History_record_setDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toppanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.ChebookDataGridViewTextBoxColumn, Me.CheNoDataGridViewTextBoxColumn, Me.PayeeDataGridViewTextBoxColumn, Me.AmntDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.CdateDataGridViewTextBoxColumn, Me.T1DataGridViewTextBoxColumn, Me.T2DataGridViewTextBoxColumn, Me.T3DataGridViewTextBoxColumn, Me.T4DataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PrintqBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 68)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(683, 285)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Select"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.Width = 50
        '
        'ChebookDataGridViewTextBoxColumn
        '
        Me.ChebookDataGridViewTextBoxColumn.DataPropertyName = "chebook"
        Me.ChebookDataGridViewTextBoxColumn.HeaderText = "Cheque Book"
        Me.ChebookDataGridViewTextBoxColumn.Name = "ChebookDataGridViewTextBoxColumn"
        Me.ChebookDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CheNoDataGridViewTextBoxColumn
        '
        Me.CheNoDataGridViewTextBoxColumn.DataPropertyName = "cheNo"
        Me.CheNoDataGridViewTextBoxColumn.HeaderText = "Cheque No."
        Me.CheNoDataGridViewTextBoxColumn.Name = "CheNoDataGridViewTextBoxColumn"
        Me.CheNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PayeeDataGridViewTextBoxColumn
        '
        Me.PayeeDataGridViewTextBoxColumn.DataPropertyName = "payee"
        Me.PayeeDataGridViewTextBoxColumn.HeaderText = "Payee"
        Me.PayeeDataGridViewTextBoxColumn.Name = "PayeeDataGridViewTextBoxColumn"
        Me.PayeeDataGridViewTextBoxColumn.ReadOnly = True
        Me.PayeeDataGridViewTextBoxColumn.Width = 160
        '
        'AmntDataGridViewTextBoxColumn
        '
        Me.AmntDataGridViewTextBoxColumn.DataPropertyName = "amnt"
        Me.AmntDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmntDataGridViewTextBoxColumn.Name = "AmntDataGridViewTextBoxColumn"
        Me.AmntDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmntDataGridViewTextBoxColumn.Width = 90
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "date"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.DateDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateDataGridViewTextBoxColumn.Width = 90
        '
        'CdateDataGridViewTextBoxColumn
        '
        Me.CdateDataGridViewTextBoxColumn.DataPropertyName = "c_date"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.CdateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.CdateDataGridViewTextBoxColumn.HeaderText = "Created On"
        Me.CdateDataGridViewTextBoxColumn.Name = "CdateDataGridViewTextBoxColumn"
        Me.CdateDataGridViewTextBoxColumn.ReadOnly = True
        Me.CdateDataGridViewTextBoxColumn.Width = 90
        '
        'T1DataGridViewTextBoxColumn
        '
        Me.T1DataGridViewTextBoxColumn.DataPropertyName = "t1"
        Me.T1DataGridViewTextBoxColumn.HeaderText = "t1"
        Me.T1DataGridViewTextBoxColumn.Name = "T1DataGridViewTextBoxColumn"
        Me.T1DataGridViewTextBoxColumn.ReadOnly = True
        Me.T1DataGridViewTextBoxColumn.Visible = False
        '
        'T2DataGridViewTextBoxColumn
        '
        Me.T2DataGridViewTextBoxColumn.DataPropertyName = "t2"
        Me.T2DataGridViewTextBoxColumn.HeaderText = "t2"
        Me.T2DataGridViewTextBoxColumn.Name = "T2DataGridViewTextBoxColumn"
        Me.T2DataGridViewTextBoxColumn.ReadOnly = True
        Me.T2DataGridViewTextBoxColumn.Visible = False
        '
        'T3DataGridViewTextBoxColumn
        '
        Me.T3DataGridViewTextBoxColumn.DataPropertyName = "t3"
        Me.T3DataGridViewTextBoxColumn.HeaderText = "t3"
        Me.T3DataGridViewTextBoxColumn.Name = "T3DataGridViewTextBoxColumn"
        Me.T3DataGridViewTextBoxColumn.ReadOnly = True
        Me.T3DataGridViewTextBoxColumn.Visible = False
        '
        'T4DataGridViewTextBoxColumn
        '
        Me.T4DataGridViewTextBoxColumn.DataPropertyName = "t4"
        Me.T4DataGridViewTextBoxColumn.HeaderText = "t4"
        Me.T4DataGridViewTextBoxColumn.Name = "T4DataGridViewTextBoxColumn"
        Me.T4DataGridViewTextBoxColumn.ReadOnly = True
        Me.T4DataGridViewTextBoxColumn.Visible = False
        '
        'PrintqBindingSource
        '
        Me.PrintqBindingSource.DataMember = "printq"
        Me.PrintqBindingSource.DataSource = Me.History_record_setDataSet1
        '
        'History_record_setDataSet1
        '
        Me.History_record_setDataSet1.DataSetName = "history_record_setDataSet1"
        Me.History_record_setDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.Controls.Add(Me.helpL)
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.PictureBox1)
        Me.toppanel.Controls.Add(Me.Label7)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(856, 47)
        Me.toppanel.TabIndex = 17
        '
        'helpL
        '
        Me.helpL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpL.AutoSize = True
        Me.helpL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.helpL.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpL.Location = New System.Drawing.Point(814, 24)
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
        Me.closeL.Location = New System.Drawing.Point(829, 3)
        Me.closeL.Name = "closeL"
        Me.closeL.Size = New System.Drawing.Size(24, 24)
        Me.closeL.TabIndex = 4
        Me.closeL.Text = "X"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._1393343752_document_print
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
        Me.Label7.Size = New System.Drawing.Size(196, 28)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Printing Queue"
        '
        'generateBTN
        '
        Me.generateBTN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.generateBTN.Location = New System.Drawing.Point(721, 105)
        Me.generateBTN.Name = "generateBTN"
        Me.generateBTN.Size = New System.Drawing.Size(112, 23)
        Me.generateBTN.TabIndex = 18
        Me.generateBTN.Text = "Print Selected"
        Me.generateBTN.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(721, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Select All"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PrintqTableAdapter
        '
        Me.PrintqTableAdapter.ClearBeforeFill = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(721, 251)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 54)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Completed / Remove selected"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(721, 330)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 23)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "Back"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'printque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(856, 368)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.generateBTN)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "printque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "printque"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintqBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.History_record_setDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents generateBTN As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents History_record_setDataSet1 As Cheque_Printing__prototype.history_record_setDataSet1
    Friend WithEvents PrintqBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrintqTableAdapter As Cheque_Printing__prototype.history_record_setDataSet1TableAdapters.printqTableAdapter
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents helpL As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ChebookDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PayeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmntDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
