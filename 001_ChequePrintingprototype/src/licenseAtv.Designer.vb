<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class licenseAtv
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.username = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.inputA = New System.Windows.Forms.TextBox()
        Me.inputB = New System.Windows.Forms.TextBox()
        Me.toppanel = New System.Windows.Forms.Panel()
        Me.closeL = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.status = New System.Windows.Forms.Label()
        Me.inputZ = New System.Windows.Forms.TextBox()
        Me.inputX = New System.Windows.Forms.TextBox()
        Me.toppanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "License Key :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "User / Comapany name :"
        '
        'username
        '
        Me.username.Location = New System.Drawing.Point(20, 97)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(304, 20)
        Me.username.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(372, 162)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Activate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'inputA
        '
        Me.inputA.Location = New System.Drawing.Point(23, 162)
        Me.inputA.MaxLength = 5
        Me.inputA.Name = "inputA"
        Me.inputA.Size = New System.Drawing.Size(66, 20)
        Me.inputA.TabIndex = 7
        '
        'inputB
        '
        Me.inputB.Location = New System.Drawing.Point(106, 162)
        Me.inputB.MaxLength = 5
        Me.inputB.Name = "inputB"
        Me.inputB.Size = New System.Drawing.Size(65, 20)
        Me.inputB.TabIndex = 6
        '
        'toppanel
        '
        Me.toppanel.BackColor = System.Drawing.Color.DimGray
        Me.toppanel.Controls.Add(Me.closeL)
        Me.toppanel.Controls.Add(Me.PictureBox1)
        Me.toppanel.Controls.Add(Me.Label29)
        Me.toppanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.toppanel.Location = New System.Drawing.Point(0, 0)
        Me.toppanel.Name = "toppanel"
        Me.toppanel.Size = New System.Drawing.Size(487, 53)
        Me.toppanel.TabIndex = 25
        '
        'closeL
        '
        Me.closeL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.closeL.AutoSize = True
        Me.closeL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.closeL.Font = New System.Drawing.Font("Eras Bold ITC", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeL.Location = New System.Drawing.Point(460, 4)
        Me.closeL.Name = "closeL"
        Me.closeL.Size = New System.Drawing.Size(24, 24)
        Me.closeL.TabIndex = 4
        Me.closeL.Text = "X"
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
        Me.Label29.Location = New System.Drawing.Point(46, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(310, 28)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "IxbeDex Cheque Writer"
        '
        'status
        '
        Me.status.AutoSize = True
        Me.status.Location = New System.Drawing.Point(23, 211)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(0, 13)
        Me.status.TabIndex = 26
        '
        'inputZ
        '
        Me.inputZ.Location = New System.Drawing.Point(188, 162)
        Me.inputZ.MaxLength = 5
        Me.inputZ.Name = "inputZ"
        Me.inputZ.Size = New System.Drawing.Size(65, 20)
        Me.inputZ.TabIndex = 27
        '
        'inputX
        '
        Me.inputX.Location = New System.Drawing.Point(273, 162)
        Me.inputX.MaxLength = 5
        Me.inputX.Name = "inputX"
        Me.inputX.Size = New System.Drawing.Size(65, 20)
        Me.inputX.TabIndex = 27
        '
        'licenseAtv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(487, 205)
        Me.Controls.Add(Me.inputX)
        Me.Controls.Add(Me.inputZ)
        Me.Controls.Add(Me.status)
        Me.Controls.Add(Me.toppanel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.username)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.inputA)
        Me.Controls.Add(Me.inputB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "licenseAtv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "licenseAtv"
        Me.toppanel.ResumeLayout(False)
        Me.toppanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents username As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents inputA As System.Windows.Forms.TextBox
    Friend WithEvents inputB As System.Windows.Forms.TextBox
    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents status As System.Windows.Forms.Label
    Friend WithEvents inputZ As System.Windows.Forms.TextBox
    Friend WithEvents inputX As System.Windows.Forms.TextBox
End Class
