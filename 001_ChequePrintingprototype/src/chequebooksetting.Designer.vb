<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class chequebooksetting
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
        Me.PrintProfileCB = New System.Windows.Forms.ComboBox()
        Me.chebookCB = New System.Windows.Forms.ComboBox()
        Me.nextNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl = New System.Windows.Forms.Label()
        Me.lastNo = New System.Windows.Forms.TextBox()
        Me.autoInc = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.svBtn = New System.Windows.Forms.Button()
        Me.bckBtn = New System.Windows.Forms.Button()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.closeL = New System.Windows.Forms.Label()
        Me.helpL = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.toppanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintProfileCB
        '
        Me.PrintProfileCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PrintProfileCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintProfileCB.FormattingEnabled = True
        Me.PrintProfileCB.Location = New System.Drawing.Point(373, 94)
        Me.PrintProfileCB.Name = "PrintProfileCB"
        Me.PrintProfileCB.Size = New System.Drawing.Size(121, 21)
        Me.PrintProfileCB.TabIndex = 0
        '
        'chebookCB
        '
        Me.chebookCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.chebookCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chebookCB.FormattingEnabled = True
        Me.chebookCB.Location = New System.Drawing.Point(136, 94)
        Me.chebookCB.Name = "chebookCB"
        Me.chebookCB.Size = New System.Drawing.Size(121, 21)
        Me.chebookCB.TabIndex = 0
        '
        'nextNo
        '
        Me.nextNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nextNo.Location = New System.Drawing.Point(136, 165)
        Me.nextNo.Name = "nextNo"
        Me.nextNo.Size = New System.Drawing.Size(121, 20)
        Me.nextNo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 97)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Cheque Book :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(282, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Cheque Layout :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 165)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Next Cheque No :"
        '
        'lbl
        '
        Me.lbl.AutoSize = True
        Me.lbl.Location = New System.Drawing.Point(30, 206)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(90, 13)
        Me.lbl.TabIndex = 2
        Me.lbl.Text = "Last Cheque No :"
        '
        'lastNo
        '
        Me.lastNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lastNo.Location = New System.Drawing.Point(136, 199)
        Me.lastNo.Name = "lastNo"
        Me.lastNo.Size = New System.Drawing.Size(121, 20)
        Me.lastNo.TabIndex = 1
        '
        'autoInc
        '
        Me.autoInc.AutoSize = True
        Me.autoInc.Checked = True
        Me.autoInc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.autoInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.autoInc.Location = New System.Drawing.Point(355, 163)
        Me.autoInc.Name = "autoInc"
        Me.autoInc.Size = New System.Drawing.Size(146, 17)
        Me.autoInc.TabIndex = 3
        Me.autoInc.Text = "Set cheque number range"
        Me.autoInc.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(24, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(477, 3)
        Me.Label5.TabIndex = 4
        '
        'svBtn
        '
        Me.svBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.svBtn.Location = New System.Drawing.Point(426, 242)
        Me.svBtn.Name = "svBtn"
        Me.svBtn.Size = New System.Drawing.Size(75, 23)
        Me.svBtn.TabIndex = 5
        Me.svBtn.Text = "Save"
        Me.svBtn.UseVisualStyleBackColor = True
        '
        'bckBtn
        '
        Me.bckBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bckBtn.Location = New System.Drawing.Point(311, 242)
        Me.bckBtn.Name = "bckBtn"
        Me.bckBtn.Size = New System.Drawing.Size(75, 23)
        Me.bckBtn.TabIndex = 5
        Me.bckBtn.Text = "Back"
        Me.bckBtn.UseVisualStyleBackColor = True
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.helpL)
        Me.toppanel.Controls.Add(Me.PictureBox1)
        Me.toppanel.Controls.Add(Me.Label29)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(513, 54)
        Me.toppanel.TabIndex = 25
        '
        'closeL
        '
        Me.closeL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeL.AutoSize = True
        Me.closeL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closeL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeL.Location = New System.Drawing.Point(486, 3)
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
        Me.helpL.Location = New System.Drawing.Point(473, 31)
        Me.helpL.Name = "helpL"
        Me.helpL.Size = New System.Drawing.Size(37, 20)
        Me.helpL.TabIndex = 3
        Me.helpL.Text = "Help"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.icon_v1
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
        Me.Label29.Location = New System.Drawing.Point(46, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(310, 28)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "IxbeDex Cheque Writer"
        '
        'Timer1
        '
        '
        'chequebooksetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(513, 285)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.bckBtn)
        Me.Controls.Add(Me.svBtn)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.autoInc)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lastNo)
        Me.Controls.Add(Me.nextNo)
        Me.Controls.Add(Me.chebookCB)
        Me.Controls.Add(Me.PrintProfileCB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "chequebooksetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cheque Book Setting"
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintProfileCB As System.Windows.Forms.ComboBox
    Friend WithEvents chebookCB As System.Windows.Forms.ComboBox
    Friend WithEvents nextNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents lastNo As System.Windows.Forms.TextBox
    Friend WithEvents autoInc As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents svBtn As System.Windows.Forms.Button
    Friend WithEvents bckBtn As System.Windows.Forms.Button
    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents helpL As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
