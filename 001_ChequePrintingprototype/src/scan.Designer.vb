<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class scan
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
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.brwBTN = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.step1lbl = New System.Windows.Forms.Label()
        Me.step2lbl = New System.Windows.Forms.Label()
        Me.step2btn = New System.Windows.Forms.Button()
        Me.step1btn = New System.Windows.Forms.Button()
        Me.step2ckbox = New System.Windows.Forms.CheckBox()
        Me.step3lbl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.step3hlbl = New System.Windows.Forms.Label()
        Me.step3wlbl = New System.Windows.Forms.Label()
        Me.finishbtn = New System.Windows.Forms.Button()
        Me.cancelbtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.stp3H = New System.Windows.Forms.NumericUpDown()
        Me.stp3W = New System.Windows.Forms.NumericUpDown()
        Me.stp1chkbox = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.stp2tick = New System.Windows.Forms.PictureBox()
        Me.stp1tick = New System.Windows.Forms.PictureBox()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.closeL = New System.Windows.Forms.Label()
        Me.helpL = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stp3H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stp3W, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.stp2tick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stp1tick, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.toppanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'brwBTN
        '
        Me.brwBTN.Location = New System.Drawing.Point(36, 104)
        Me.brwBTN.Name = "brwBTN"
        Me.brwBTN.Size = New System.Drawing.Size(75, 23)
        Me.brwBTN.TabIndex = 1
        Me.brwBTN.Text = "Browse.."
        Me.brwBTN.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(32, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 2)
        Me.Label5.TabIndex = 5
        '
        'step1lbl
        '
        Me.step1lbl.AutoSize = True
        Me.step1lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.step1lbl.Location = New System.Drawing.Point(33, 32)
        Me.step1lbl.Name = "step1lbl"
        Me.step1lbl.Size = New System.Drawing.Size(133, 13)
        Me.step1lbl.TabIndex = 6
        Me.step1lbl.Text = "Step 1:  Select image "
        '
        'step2lbl
        '
        Me.step2lbl.AutoSize = True
        Me.step2lbl.Enabled = False
        Me.step2lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.step2lbl.Location = New System.Drawing.Point(32, 174)
        Me.step2lbl.Name = "step2lbl"
        Me.step2lbl.Size = New System.Drawing.Size(126, 13)
        Me.step2lbl.TabIndex = 6
        Me.step2lbl.Text = "Step 2 :  Crop border"
        '
        'step2btn
        '
        Me.step2btn.Location = New System.Drawing.Point(160, 270)
        Me.step2btn.Name = "step2btn"
        Me.step2btn.Size = New System.Drawing.Size(75, 23)
        Me.step2btn.TabIndex = 7
        Me.step2btn.Text = "Done"
        Me.step2btn.UseVisualStyleBackColor = True
        '
        'step1btn
        '
        Me.step1btn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.step1btn.Location = New System.Drawing.Point(161, 104)
        Me.step1btn.Name = "step1btn"
        Me.step1btn.Size = New System.Drawing.Size(75, 23)
        Me.step1btn.TabIndex = 1
        Me.step1btn.Text = "Done"
        Me.step1btn.UseVisualStyleBackColor = True
        '
        'step2ckbox
        '
        Me.step2ckbox.AutoSize = True
        Me.step2ckbox.Location = New System.Drawing.Point(41, 270)
        Me.step2ckbox.Name = "step2ckbox"
        Me.step2ckbox.Size = New System.Drawing.Size(92, 17)
        Me.step2ckbox.TabIndex = 9
        Me.step2ckbox.Text = "Skip this step "
        Me.step2ckbox.UseVisualStyleBackColor = True
        '
        'step3lbl
        '
        Me.step3lbl.AutoSize = True
        Me.step3lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.step3lbl.Location = New System.Drawing.Point(33, 342)
        Me.step3lbl.Name = "step3lbl"
        Me.step3lbl.Size = New System.Drawing.Size(172, 13)
        Me.step3lbl.TabIndex = 6
        Me.step3lbl.Text = "Step 3 :  Cheque Paper Size "
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(32, 307)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 2)
        Me.Label3.TabIndex = 5
        '
        'step3hlbl
        '
        Me.step3hlbl.AutoSize = True
        Me.step3hlbl.Location = New System.Drawing.Point(46, 440)
        Me.step3hlbl.Name = "step3hlbl"
        Me.step3hlbl.Size = New System.Drawing.Size(44, 13)
        Me.step3hlbl.TabIndex = 11
        Me.step3hlbl.Text = "Height :"
        '
        'step3wlbl
        '
        Me.step3wlbl.AutoSize = True
        Me.step3wlbl.Location = New System.Drawing.Point(49, 413)
        Me.step3wlbl.Name = "step3wlbl"
        Me.step3wlbl.Size = New System.Drawing.Size(41, 13)
        Me.step3wlbl.TabIndex = 11
        Me.step3wlbl.Text = "Width :"
        '
        'finishbtn
        '
        Me.finishbtn.Location = New System.Drawing.Point(163, 488)
        Me.finishbtn.Name = "finishbtn"
        Me.finishbtn.Size = New System.Drawing.Size(75, 23)
        Me.finishbtn.TabIndex = 7
        Me.finishbtn.Text = "Finish "
        Me.finishbtn.UseVisualStyleBackColor = True
        '
        'cancelbtn
        '
        Me.cancelbtn.Location = New System.Drawing.Point(37, 488)
        Me.cancelbtn.Name = "cancelbtn"
        Me.cancelbtn.Size = New System.Drawing.Size(75, 23)
        Me.cancelbtn.TabIndex = 7
        Me.cancelbtn.Text = "Cancel"
        Me.cancelbtn.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(6, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(761, 451)
        Me.Panel1.TabIndex = 12
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(761, 451)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 217)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Select entire area of your cheque paper "
        '
        'stp3H
        '
        Me.stp3H.Location = New System.Drawing.Point(96, 437)
        Me.stp3H.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.stp3H.Name = "stp3H"
        Me.stp3H.Size = New System.Drawing.Size(120, 20)
        Me.stp3H.TabIndex = 14
        '
        'stp3W
        '
        Me.stp3W.Location = New System.Drawing.Point(96, 411)
        Me.stp3W.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.stp3W.Name = "stp3W"
        Me.stp3W.Size = New System.Drawing.Size(120, 20)
        Me.stp3W.TabIndex = 14
        '
        'stp1chkbox
        '
        Me.stp1chkbox.AutoSize = True
        Me.stp1chkbox.Location = New System.Drawing.Point(36, 72)
        Me.stp1chkbox.Name = "stp1chkbox"
        Me.stp1chkbox.Size = New System.Drawing.Size(89, 17)
        Me.stp1chkbox.TabIndex = 15
        Me.stp1chkbox.Text = "Skip this step"
        Me.stp1chkbox.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.stp1chkbox)
        Me.Panel2.Controls.Add(Me.step1lbl)
        Me.Panel2.Controls.Add(Me.stp3W)
        Me.Panel2.Controls.Add(Me.brwBTN)
        Me.Panel2.Controls.Add(Me.stp3H)
        Me.Panel2.Controls.Add(Me.step1btn)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.step3wlbl)
        Me.Panel2.Controls.Add(Me.step2lbl)
        Me.Panel2.Controls.Add(Me.step3hlbl)
        Me.Panel2.Controls.Add(Me.step3lbl)
        Me.Panel2.Controls.Add(Me.step2ckbox)
        Me.Panel2.Controls.Add(Me.step2btn)
        Me.Panel2.Controls.Add(Me.cancelbtn)
        Me.Panel2.Controls.Add(Me.finishbtn)
        Me.Panel2.Controls.Add(Me.stp2tick)
        Me.Panel2.Controls.Add(Me.stp1tick)
        Me.Panel2.Location = New System.Drawing.Point(771, 54)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(264, 533)
        Me.Panel2.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(93, 378)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = " (1 inch = 100)"
        '
        'stp2tick
        '
        Me.stp2tick.Image = My.Resources.Resources.checkmark
        Me.stp2tick.Location = New System.Drawing.Point(167, 158)
        Me.stp2tick.Name = "stp2tick"
        Me.stp2tick.Size = New System.Drawing.Size(45, 34)
        Me.stp2tick.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stp2tick.TabIndex = 16
        Me.stp2tick.TabStop = False
        '
        'stp1tick
        '
        Me.stp1tick.Image = My.Resources.Resources.checkmark
        Me.stp1tick.Location = New System.Drawing.Point(167, 16)
        Me.stp1tick.Name = "stp1tick"
        Me.stp1tick.Size = New System.Drawing.Size(45, 34)
        Me.stp1tick.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stp1tick.TabIndex = 16
        Me.stp1tick.TabStop = False
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.helpL)
        Me.toppanel.Controls.Add(Me.PictureBox2)
        Me.toppanel.Controls.Add(Me.Label29)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(1035, 54)
        Me.toppanel.TabIndex = 26
        '
        'closeL
        '
        Me.closeL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeL.AutoSize = True
        Me.closeL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closeL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeL.Location = New System.Drawing.Point(1008, 3)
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
        Me.helpL.Location = New System.Drawing.Point(995, 31)
        Me.helpL.Name = "helpL"
        Me.helpL.Size = New System.Drawing.Size(37, 20)
        Me.helpL.TabIndex = 3
        Me.helpL.Text = "Help"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Print
        Me.PictureBox2.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(37, 38)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Eras Bold ITC", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.LightGray
        Me.Label29.Location = New System.Drawing.Point(46, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(189, 28)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Layout Setting"
        '
        'Timer1
        '
        '
        'scan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(1035, 587)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "scan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "scan"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stp3H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stp3W, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.stp2tick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stp1tick, System.ComponentModel.ISupportInitialize).EndInit()
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents brwBTN As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents step1lbl As System.Windows.Forms.Label
    Friend WithEvents step2lbl As System.Windows.Forms.Label
    Friend WithEvents step2btn As System.Windows.Forms.Button
    Friend WithEvents step1btn As System.Windows.Forms.Button
    Friend WithEvents step2ckbox As System.Windows.Forms.CheckBox
    Friend WithEvents step3lbl As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents step3hlbl As System.Windows.Forms.Label
    Friend WithEvents step3wlbl As System.Windows.Forms.Label
    Friend WithEvents finishbtn As System.Windows.Forms.Button
    Friend WithEvents cancelbtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents stp3H As System.Windows.Forms.NumericUpDown
    Friend WithEvents stp3W As System.Windows.Forms.NumericUpDown
    Friend WithEvents stp1chkbox As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents stp1tick As System.Windows.Forms.PictureBox
    Friend WithEvents stp2tick As System.Windows.Forms.PictureBox
    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents helpL As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
