' Edits the settings of one stored cheque book: which print layout profile it uses and its next
' and last cheque numbers, kept in the bankche table of the local SQL Server Compact database. On
' load, the book list and the profile list are bound, and then auto_select copies the chosen
' book's row into the controls. The disablemsg flag lets code change the autoInc checkbox without
' triggering the confirmation prompt meant for the user. Saving goes through save_validation, then
' update_cheBook, and closes the form only if neither step stopped it.
Imports System.Data.SqlServerCe

Public Class chequebooksetting
    Private pointA As Integer
    Private pointB As Integer
    ''' <summary>
    ''' firstpage and lastpage have no declared type, so they hold whatever the reader returned as
    ''' strings, and they are compared with 0 through late binding. If no row is found, they keep
    ''' the previous book's values.
    ''' </summary>
    Dim firstpage = 0
    Dim lastpage = 0
    ''' <summary>
    ''' When disablemsg is 1, autoInc_CheckedChanged clears the number fields without asking the
    ''' user. auto_select and the Load handler set it to 1 while they fill the controls.
    ''' </summary>
    Dim disablemsg As Integer
    ''' <summary>
    ''' update_cheBook sets this flag when the user refuses the warning, so svBtn_Click leaves the
    ''' form open instead of closing it.
    ''' </summary>
    Dim saveDeclined As Boolean

#Region "2nd page"
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds a class style bit to the window before the handle is created. The property is
            ' read when the window is built, so changing it later has no effect.
            cp.ClassStyle = cp.ClassStyle Or 131072
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' The field is declared WithEvents, so each new Form assigned to it is hooked to
    ''' TextForm_Paint again.
    ''' </summary>
    Private WithEvents TextForm As New Form

    Private Sub help_function()
        ' Builds a borderless, maximized overlay owned by this form. TransparencyKey is set equal
        ' to BackColor, so the grey background shows through and only the text drawn in
        ' TextForm_Paint is visible. It starts at opacity 0, and helpL_Click raises it.
        TextForm = New Form
        With TextForm
            .BackColor = Color.DimGray
            .TransparencyKey = .BackColor
            .FormBorderStyle = FormBorderStyle.None
            .ShowInTaskbar = False
            .WindowState = FormWindowState.Maximized
            .Opacity = 0
            .Show(Me)
        End With
    End Sub

#End Region


    Private Sub svBtn_Click(sender As System.Object, e As System.EventArgs) Handles svBtn.Click
        If save_validation() Then
            saveDeclined = False
            update_cheBook()
            If Not saveDeclined Then
                ' This runs only when update_cheBook actually wrote the row. It calls mainmenu's
                ' Form1_Load with this form as the sender, then closes.
                mainmenu.Form1_Load(Me, New System.EventArgs)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub update_cheBook()
        Dim rcdSet As New SqlCeConnection
        Dim rcdSetCmd As SqlCeCommand
        Dim rcdInsertst, nextNumber, lastNumber As String

        ' The pair 0 and 0 is how the table marks a book without automatic numbering. auto_select
        ' reads it back and leaves the box unticked.
        If Not autoInc.Checked Then
            If MsgBox("You are not setting up your cheque cheque number. This will disable cheque number auto increment, Do you wish to continue? ", MsgBoxStyle.YesNo, "Cheque capacity warning") = MsgBoxResult.Yes Then
                ' nextNumber and lastNumber are strings, so these assignments store "0".
                nextNumber = 0
                lastNumber = 0
            Else
                saveDeclined = True
                Exit Sub
            End If
        Else
            nextNumber = nextNo.Text
            lastNumber = lastNo.Text
        End If

        rcdSet.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"
        rcdInsertst = "UPDATE bankche SET styleProfile= @styleProfile, iniCheNo=@iniCheNo, lastCheNo=@lastCheNo WHERE cheBook =@cheBook"
        rcdSet.Open()
        rcdSetCmd = New SqlCeCommand(rcdInsertst, rcdSet)
        rcdSetCmd.Parameters.AddWithValue("@styleProfile", PrintProfileCB.Text)
        rcdSetCmd.Parameters.AddWithValue("@iniCheNo", nextNumber)
        rcdSetCmd.Parameters.AddWithValue("@lastCheNo", lastNumber)
        rcdSetCmd.Parameters.AddWithValue("@cheBook", chebookCB.Text)
        ' The update matches on the displayed book name. If no row has that name, nothing changes
        ' and no error is raised.
        rcdSetCmd.ExecuteNonQuery()
        rcdSet.Close()
    End Sub

    Private Sub auto_select()
        disablemsg = 1
        Dim rcdSet As New SqlCeConnection
        Dim rcdSetCmd As SqlCeCommand
        Dim rcdGT As SqlCeDataReader = Nothing
        Dim rcdSelectst As String

        rcdSet.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"
        rcdSelectst = "SELECT * FROM bankche where cheBook = @cheBook"
        rcdSet.Open()
        Try

            rcdSetCmd = New SqlCeCommand(rcdSelectst, rcdSet)
            rcdSetCmd.Parameters.AddWithValue("@cheBook", chebookCB.Text)
            rcdGT = rcdSetCmd.ExecuteReader()
            ' Columns are read by position from SELECT *. Index 1 is used as the profile name, and
            ' 2 and 3 are used as the next and last cheque numbers.
            If rcdGT.Read Then
                ' FindStringExact returns -1 when the stored profile is not in the list, which
                ' leaves no profile selected.
                PrintProfileCB.SelectedIndex = PrintProfileCB.FindStringExact(rcdGT(1).ToString)
                firstpage = rcdGT(2).ToString
                lastpage = rcdGT(3).ToString
            End If

            ' For example, a book saved with auto increment turned off has "0" and "0" here, so
            ' the fields show "-" and are disabled. A book with 101 and 150 fills the fields and
            ' ticks the box.
            If firstpage = 0 And lastpage = 0 Then
                nextNo.Text = "-"
                lastNo.Text = "-"
                nextNo.Enabled = False
                lastNo.Enabled = False
                Label3.Enabled = False
                Label3.Font = New Font("Microsoft Sans Serif", 8.25!)
                lbl.Enabled = False
                lbl.Font = New Font("Microsoft Sans Serif", 8.25!)
                ' Setting Checked raises autoInc_CheckedChanged, and disablemsg is 1 here, so the
                ' handler makes no prompt.
                autoInc.Checked = False
            Else
                autoInc.Checked = True
                nextNo.Enabled = True
                lastNo.Enabled = True
                Label3.Enabled = True
                lbl.Enabled = True
                nextNo.Text = firstpage
                lastNo.Text = lastpage
                Label3.Enabled = True
                Label3.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
                lbl.Enabled = True
                lbl.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
            End If
        Finally
            If rcdGT IsNot Nothing Then rcdGT.Close()
            rcdSet.Close()
            ' The Finally block resets disablemsg to 0 even if the query throws, so later user
            ' clicks on the checkbox prompt again.
            disablemsg = 0
        End Try
    End Sub

    Private Sub initialize_chebook()
        Dim itSet As New DataSet
        Dim itSetAct As SqlCeDataAdapter
        Dim itSt As String
        Dim itCludeAct As New SqlCeConnection

        itCludeAct.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"
        itSt = "SELECT * FROM bankche"
        itCludeAct.Open()
        itSetAct = New SqlCeDataAdapter(itSt, itCludeAct)
        itSetAct.Fill(itSet, "bankche")

        ' Binding the table may raise SelectedIndexChanged, which runs auto_select before the
        ' profile list is bound.
        chebookCB.DataSource = itSet.Tables("bankche")
        chebookCB.DisplayMember = "cheBook"
        itCludeAct.Close()
        ' Selects the last row. With an empty table the index is -1, which means no selection.
        chebookCB.SelectedIndex = chebookCB.Items.Count - 1
    End Sub

    Private Sub initialize_chequeLayoutprofile()
        Dim itSet As New DataSet
        Dim itSetAct As SqlCeDataAdapter
        Dim itSt As String
        Dim itCludeAct As New SqlCeConnection

        itCludeAct.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"
        itSt = "SELECT profileName FROM settingprofile"
        itCludeAct.Open()
        itSetAct = New SqlCeDataAdapter(itSt, itCludeAct)
        itSetAct.Fill(itSet, "settingprofile")

        PrintProfileCB.DataSource = itSet.Tables("settingprofile")
        PrintProfileCB.DisplayMember = "profileName"
        itCludeAct.Close()
    End Sub

    Private Sub chequebooksetting_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        disablemsg = 1
        initialize_chebook()
        initialize_chequeLayoutprofile()
        ' auto_select is called again because the binding above may have run it before
        ' PrintProfileCB had items.
        auto_select()
        disablemsg = 0
    End Sub

    Private Sub autoInc_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles autoInc.CheckedChanged
        If autoInc.Checked Then
            nextNo.Enabled = True
            lastNo.Enabled = True
            Label3.Enabled = True
            Label3.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
            lbl.Enabled = True
            lbl.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Bold)
        ElseIf autoInc.Checked = False Then
            If disablemsg = 1 Then
                nextNo.Enabled = False
                lastNo.Enabled = False
                Label3.Enabled = False
                Label3.Font = New Font("Microsoft Sans Serif", 8.25!)
                lbl.Enabled = False
                lbl.Font = New Font("Microsoft Sans Serif", 8.25!)
                nextNo.Text = "-"
                lastNo.Text = "-"
            Else
                If MsgBox("Cheque number will not incease automatically if you disable cheque quantity control. Do you wish to continue ?", MsgBoxStyle.YesNo, "Cheque book setting") = MsgBoxResult.Yes Then
                    nextNo.Enabled = False
                    lastNo.Enabled = False
                    Label3.Enabled = False
                    Label3.Font = New Font("Microsoft Sans Serif", 8.25!)
                    lbl.Enabled = False
                    lbl.Font = New Font("Microsoft Sans Serif", 8.25!)
                    nextNo.Text = "-"
                    lastNo.Text = "-"
                Else
                    ' Re-ticking raises this handler again and takes the first branch, which
                    ' enables the fields again.
                    autoInc.Checked = True
                End If
            End If
        End If
    End Sub

    Function save_validation() As Boolean
        ' When auto increment is on, both numbers must be real values. For example, next "0" with
        ' last "50" is rejected, so the pair 0 and 0 is never stored by mistake while the box is
        ' ticked.
        If autoInc.Checked And (nextNo.Text = "-" Or nextNo.Text = "0" Or nextNo.Text = "" Or lastNo.Text = "-" Or lastNo.Text = "0" Or lastNo.Text = "") Then 'ensure auto increase cheq number valid
            MsgBox("Invalid cheque Number.", MsgBoxStyle.Exclamation)
            Return False
        End If
        Return True
    End Function

    Private Sub bckBtn_Click(sender As System.Object, e As System.EventArgs) Handles bckBtn.Click
        Me.Close()
    End Sub

    Private Sub chebookCB_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles chebookCB.SelectedIndexChanged
        auto_select()
    End Sub

    Private Sub closeL_Click(sender As System.Object, e As System.EventArgs) Handles closeL.Click
        Me.Close()
    End Sub

    Private Sub helpL_Click(sender As System.Object, e As System.EventArgs) Handles helpL.Click
        ' Any earlier overlay is disposed before a new one is built and faded in.
        TextForm.Dispose()
        help_function()
        TextForm.Opacity = 0.99
        Timer1.Start()
    End Sub

    Private Sub toppanel_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            ' If the cursor shows the horizontal resize shape, dragging sets the width to the
            ' distance from the form's left edge. Otherwise the form moves.
            If Me.Cursor = Cursors.SizeWE Then
                Me.Width = MousePosition.X - Me.Location.X
            Else
                ' This keeps the grab offset from MouseDown. For example, pressing at screen X 500
                ' with the form at 300 gives pointA 200, and moving to 650 places the form at 450.
                Me.Location() = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
            End If
        End If
    End Sub

    Private Sub toppanel_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Starting from 0.99 set in helpL_Click, each tick lowers the opacity by 0.007, so it
        ' takes about 141 ticks to fall toward zero.
        TextForm.Opacity = TextForm.Opacity - 0.007
        If TextForm.Opacity = 0 Then
            TextForm.Dispose()
            Timer1.Stop()
        End If
    End Sub

    Private Sub TextForm_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles TextForm.Paint
        Dim Tbrush As Brush = Brushes.OrangeRed
        ' The hints are placed in screen coordinates by offsetting from each control's position,
        ' because the overlay is maximized over the whole screen.
        e.Graphics.DrawString("▼Step 1. Select your cheque book.", New Font("Arial", 14), Tbrush, chebookCB.PointToScreen(New Point(9, -18)))
        e.Graphics.DrawString("◄ Step 2. Select your cheque layout.", New Font("Arial", 14), Tbrush, PrintProfileCB.PointToScreen(New Point(120, 0)))
        e.Graphics.DrawString("▼Step 3. Tick cheque capacity control.", New Font("Arial", 14), Tbrush, autoInc.PointToScreen(New Point(-5, -16)))
        e.Graphics.DrawString("◄ Step 4. Fill up your next cheque number and last page cheque number of your cheque book.", New Font("Arial", 14), Tbrush, nextNo.PointToScreen(New Point(120, 18)))
        e.Graphics.DrawString("▲Step 6. Save your cheque book setting.", New Font("Arial", 14), Tbrush, svBtn.PointToScreen(New Point(20, 22)))
    End Sub

    Private Sub nextNo_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles nextNo.KeyPress
        ' Only the digits 0 to 9 and backspace get through. Every other key is marked as handled,
        ' so it is not inserted.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub lastNo_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles lastNo.KeyPress
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
End Class
