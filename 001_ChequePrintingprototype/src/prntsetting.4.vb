' Provides the cheque layout editor for the print-settings form. Each printed field is placed by
' dragging its box on the cheque preview, and each drag writes the box position into that field's
' X and Y spin boxes. Profiles are saved to and deleted from the settingprofile table of a local
' SQL Server CE file. Switching profiles discards any unsaved cheque snapshot before the new
' values are loaded. The handlers share form-level state (picture, newpic, fonts, dateformat,
' profile), which later saves read from. Because the window has no standard frame, it also does
' its own dragging, resizing and maximizing, and shows a fading help overlay.
Imports System.Drawing.Font
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Data.SqlServerCe
Imports Microsoft.Win32
Imports System.IO
Partial Public Class prntsetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the selected profile, for either of the two buttons. The name "default" is refused,
    ''' so that fallback profile always exists. Cheque books in bankche are moved to 'default'
    ''' before the settingprofile row is deleted, so no cheque book is left pointing at a profile
    ''' that no longer exists.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click, Button6.Click
        If profileCb.Text = "default" Then
            MsgBox("Default profile cannot be deleted")
        Else
            If MsgBox("Are you sure want to remove this profile ? Cheque books that using this layout profile will automatically change to DEFAULT profile", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim dblocation As String
                dblocation = "Data Source=|DataDirectory|\history_record_set.sdf"
                Dim oldname As String
                oldname = profileCb.Text
                Dim cn As New SqlCeConnection
                cn.ConnectionString = dblocation
                Dim cm As SqlCeCommand
                Dim sql As String
                cn.Open()
                sql = "UPDATE bankche SET styleProfile = 'default' WHERE styleProfile = @profile"
                cm = New SqlCeCommand(sql, cn)
                cm.Parameters.AddWithValue("@profile", profileCb.Text)
                cm.ExecuteNonQuery()
                sql = "DELETE FROM settingprofile WHERE profileName = @profile"
                cm = New SqlCeCommand(sql, cn)
                cm.Parameters.AddWithValue("@profile", profileCb.Text)
                cm.ExecuteNonQuery()
                cn.Close()
                MsgBox("Profile deleted")

                ' The background image is cleared and repainted before the profile's picture file
                ' is deleted, so the preview no longer displays that image when the file goes.
                chequeshape.BackgroundImage = Nothing
                chequeshape.Refresh()
                Dim filename As String = picture
                If filename <> "" Then
                    ' This tries the delete once; if it throws, the exception is ignored and the
                    ' file is left in place.
                    Do Until File.Exists(filename) = False
                        Try
                            File.Delete(filename)
                        Catch ex As Exception
                            Exit Do
                        End Try
                    Loop
                End If


                ' These run only after the database changes and the file removal are done.
                dropboxload()
                mainmenu.view_bankcheque()
            Else
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changing profile drops any pending cheque snapshot and resets picChange, so a snapshot taken
    ''' under one profile can't be saved into another. ValueSet runs with the new name before
    ''' ValueLoad.
    ''' </summary>
    Private Sub profileCb_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles profileCb.SelectedIndexChanged
        picChange = 0
        If newpic <> "" Then      'delete the previous new photo snapshot if chaged the circumstance
            Do Until File.Exists(newpic) = False
                Try
                    File.Delete(newpic)
                Catch ex As Exception
                    Exit Do
                End Try
            Loop
        End If
        newpic = ""
        ValueSet(profileCb.Text)

        ValueLoad()
    End Sub

    Private Sub saveasBtn_Click(sender As System.Object, e As System.EventArgs) Handles saveasBtn.Click
        ' InputBox returns an empty string both on Cancel and on an empty entry, and both count as
        ' an invalid name.
        profile = InputBox("Please enter new profile name", "Add new")
        If profile <> "" Then
            Dim dblocation As String
            dblocation = "Data Source=|DataDirectory|\history_record_set.sdf"

            Dim cn As New SqlCeConnection
            cn.ConnectionString = dblocation

            Dim cm As SqlCeCommand
            Dim dr As SqlCeDataReader
            Dim sql As String

            sql = "SELECT * FROM settingprofile WHERE profileName = @profile"
            cn.Open()

            cm = New SqlCeCommand(sql, cn)
            cm.Parameters.AddWithValue("@profile", profile)
            dr = cm.ExecuteReader

            ' A name is accepted only when no existing row matches it. The reader is closed before
            ' the same connection runs the INSERT.
            If dr.Read = False Then
                dr.Close()

                ' A new profile starts without a cheque image.
                picture = ""

                If multiLine.Checked = False Then
                    line = 1
                End If

                Dim bX As Integer
                Dim bY As Integer
                Dim aX As Integer
                Dim aY As Integer
                Dim idX As String

                ' An unticked bearer or A/C payee option is stored as -1 in both coordinates, so
                ' the -1 pair marks the option as off.
                If bearer.Checked = False Then
                    bX = -1
                    bY = -1
                Else
                    bX = Convert.ToInt32(bearerX.Value)
                    bY = Convert.ToInt32(bearerY.Value)
                End If

                If acPayee.Checked = False Then
                    aX = -1
                    aY = -1
                Else
                    ' The A/C payee values are swapped here, and aY is then listed before aX in
                    ' the array, so the two swaps cancel: the insert receives acX.Value and then
                    ' acY.Value.
                    aX = Convert.ToInt32(acY.Value)
                    aY = Convert.ToInt32(acX.Value)
                End If
                ' The INSERT names no columns, so the 25 parameters must follow the column order
                ' of settingprofile exactly; adding a column means updating both this list and the
                ' values array.
                sql = "INSERT INTO settingprofile VALUES(@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24)"

                cm = New SqlCeCommand(sql, cn)
                Dim values() As String = {profile, CStr(paytoX.Value), CStr(paytoY.Value), CStr(dateX.Value), CStr(dateY.Value), CStr(amnttxtX.Value), CStr(amnttxtY.Value), CStr(digitX.Value), CStr(digitY.Value), CStr(CsizeX.Value), CStr(CsizeY.Value), CStr(area1Lnum.Value), CStr(area3Lnum.Value), fonts, dateformat, picture, CStr(maxline.Value), CStr(nLineX.Value), CStr(nLineY.Value), CStr(nLineLength.Value), CStr(bX), CStr(bY), CStr(aY), CStr(aX), spacingL.Text}
                For index As Integer = 0 To values.Length - 1
                    ' Nothing entries, such as an unset fonts or dateformat, become empty strings,
                    ' so that no parameter is bound to a null reference.
                    cm.Parameters.AddWithValue("@p" & index, If(values(index), ""))
                Next
                cm.ExecuteNonQuery()
                idX = profile
                dropboxload()
                ' After the list is reloaded, the new profile is found by its exact name and
                ' selected, which runs the SelectedIndexChanged handler and loads it.
                profileCb.SelectedIndex = profileCb.FindStringExact(idX)

            Else
                MsgBox("Profile name existed, please use different name.")
            End If
            dr.Close()
            cn.Close()
        Else
            ' The shared profile field is reset to the current selection, so the empty input
            ' doesn't stay in it.
            MsgBox("Invalid profile name")
            profile = profileCb.Text
        End If
    End Sub


    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' A cancelled dialog leaves the labels, the preview fonts and the fonts field unchanged.
        If FontDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            formatLBL.Text = FontDialog1.Font.Name.ToString
            sizeLBL.Text = FontDialog1.Font.Size.ToString & "pt"
            styleLBL.Text = FontDialog1.Font.Style.ToString
            ' The controls get a copy, as the dialog disposes its own Font when it is shown again.
            Dim chosen As Font = CType(FontDialog1.Font.Clone(), Font)
            ' All five preview controls share the one cloned Font instance.
            previewTextbox.Font = chosen
            nameTxt.Font = chosen
            amntTxt.Font = chosen
            dateTXT.Font = chosen
            amntInDTxt.Font = chosen
            ' The fonts field keeps the converter's text form of the font, which is what the
            ' INSERT in saveasBtn_Click stores.
            fonts = fontToString(chosen)
        End If
    End Sub

    ''' <summary>
    ''' Uses the standard Font TypeConverter to turn a stored font string back into a Font. It is
    ''' the reverse of fontToString, so the two must keep using the same converter.
    ''' </summary>
    Private Function stringToFont(ByVal str As String) As Font
        Dim tc As TypeConverter = System.ComponentModel.TypeDescriptor.GetConverter(GetType(Font))
        stringToFont = tc.ConvertFromString(str)
        tc = Nothing 'Garbage collection.
    End Function

    ''' <summary>
    ''' Uses the same Font TypeConverter to produce the string that stringToFont can parse back.
    ''' </summary>
    Private Function fontToString(ByVal font As Font)
        Dim tc As TypeConverter = System.ComponentModel.TypeDescriptor.GetConverter(GetType(Font))
        fontToString = tc.ConvertToString(font)
        tc = Nothing 'Garbage collection.
    End Function

    ''' <summary>
    ''' Builds a landscape PCPrint document from the current preview texts and prints it only if the
    ''' user confirms the print dialog. The printer font comes from My.Settings.font, not from the
    ''' font picked on this form.
    ''' </summary>
    Sub testprint()

        Dim ppdoc As New PCPrint
        Dim stepA As Integer
        stepA = 0
        Dim d As String
        ppdoc.DefaultPageSettings.Landscape = True
        ppdoc.PrinterFont = My.Settings.font
        ' The figure box text is passed through the VB "Standard" named numeric format before
        ' printing.
        d = Format(amntInDTxt.Text, "standard")


        ppdoc.TextToPrint = nameTxt.Text
        ppdoc.TextToPrint2 = dateTXT.Text

        ppdoc.TextToPrint3 = amntTxt.Text
        ppdoc.TextToPrint4 = d
        PrintPreviewDialog1.Document = ppdoc
        PrintDialog1.Document = ppdoc

        'opens the print dialog
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ppdoc.Print()
        End If

    End Sub

    Private Sub testbtn_Click(sender As System.Object, e As System.EventArgs)
        'setting up
        testprint()

    End Sub

    ''' <summary>
    ''' Builds the date preview from the picker value and the dateformat field. The string is spread
    ''' with spaces once more than the number in spacingL, and Int32.Parse throws if spacingL.Text
    ''' is not an integer.
    ''' </summary>
    Private Sub datePreview_Click(sender As System.Object, e As System.EventArgs) Handles datePreview.Click
        date_format()
        Dim dateform As String = DateTimePicker1.Value.ToString(dateformat)
        Dim i As Integer
        Dim counter As Integer
        counter = 0
        Dim length = Int32.Parse(spacingL.Text)
        ' Each pass inserts a space between every pair of adjacent characters, working from the
        ' end so that earlier indexes stay valid. So "12" becomes "1 2" after one pass (spacing 0)
        ' and "1   2" after two passes (spacing 1): the gap grows 1, 3, 7, …
        For i = counter To length

            For j As Integer = dateform.Length - 1 To 1 Step -1
                dateform = dateform.Insert(j, " ")
            Next
        Next
        datepreviewBox.Text = dateform
        dateTXT.Text = dateform

    End Sub

    ''' <summary>
    ''' Hands the current picture and the cheque size (Cx, Cy) to the scan form, then shows it
    ''' modally.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click

        scan.chequephoto = picture
        scan.csizex = Cx
        scan.csizey = Cy
        scan.ShowDialog()

        ' If newpic is set once the dialog closes, the preview shows that image.
        If newpic <> "" Then
            Dim fstream As New System.IO.FileStream(newpic, IO.FileMode.Open, IO.FileAccess.Read)

            ' The image is copied into a new Bitmap, and the stream is then closed. The preview
            ' therefore doesn't hold the file open, so the file can still be deleted when the
            ' profile changes.
            Using img As Image = Image.FromStream(fstream)
                chequeshape.BackgroundImage = New Bitmap(img)
            End Using

            fstream.Close()
            chequeshape.Refresh()

        End If

    End Sub


    ''' <summary>
    ''' While the left button is held, the box is centred on the cursor within Panel1. A position
    ''' left of or above 0, or beyond the cheque size in CsizeX/CsizeY, is recorded as 0. For
    ''' example, with CsizeX = 600, dragging to X = 650 sets dateX to 0, while the box itself stays
    ''' at 650.
    ''' </summary>
    Private Sub dateTXT_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dateTXT.MouseMove

        If Control.MouseButtons = MouseButtons.Left Then
            dateTXT.Location = Panel1.PointToClient(MousePosition) - New Point(dateTXT.Width / 2, dateTXT.Height / 2)
            If dateTXT.Location.X < 0 Or dateTXT.Location.X > CsizeX.Value Then
                dateX.Value = 0
            Else
                dateX.Value = dateTXT.Location.X
            End If
            If dateTXT.Location.Y < 0 Or dateTXT.Location.Y > CsizeY.Value Then
                dateY.Value = 0
            Else
                dateY.Value = dateTXT.Location.Y
            End If

        End If


    End Sub
    Private Sub dateTXT_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles dateTXT.MouseUp


    End Sub
    ''' <summary>
    ''' Same drag rule as the date box, writing to paytoX and paytoY.
    ''' </summary>
    Private Sub nameTxt_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles nameTxt.MouseMove

        If Control.MouseButtons = MouseButtons.Left Then
            nameTxt.Location = Panel1.PointToClient(MousePosition) - New Point(nameTxt.Width / 2, nameTxt.Height / 2)

            If nameTxt.Location.X < 0 Or nameTxt.Location.X > CsizeX.Value Then
                paytoX.Value = 0
            Else
                paytoX.Value = nameTxt.Location.X
            End If

            If nameTxt.Location.Y < 0 Or nameTxt.Location.Y > CsizeY.Value Then
                paytoY.Value = 0
            Else
                paytoY.Value = nameTxt.Location.Y
            End If


        End If
    End Sub

    ''' <summary>
    ''' Same drag rule, writing to amnttxtX and amnttxtY.
    ''' </summary>
    Private Sub amntTxt_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles amntTxt.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then
            amntTxt.Location = Panel1.PointToClient(MousePosition) - New Point(amntTxt.Width / 2, amntTxt.Height / 2)
            If amntTxt.Location.X < 0 Or amntTxt.Location.X > CsizeX.Value Then
                amnttxtX.Value = 0
            Else
                amnttxtX.Value = amntTxt.Location.X
            End If
            If amntTxt.Location.Y < 0 Or amntTxt.Location.Y > CsizeY.Value Then
                amnttxtY.Value = 0
            Else
                amnttxtY.Value = amntTxt.Location.Y
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same drag rule, writing to digitX and digitY.
    ''' </summary>
    Private Sub amntInDTxt_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles amntInDTxt.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then
            amntInDTxt.Location = Panel1.PointToClient(MousePosition) - New Point(amntInDTxt.Width / 2, amntInDTxt.Height / 2)
            If amntInDTxt.Location.X < 0 Or amntInDTxt.Location.X > CsizeX.Value Then
                digitX.Value = 0
            Else
                digitX.Value = amntInDTxt.Location.X
            End If
            If amntInDTxt.Location.Y < 0 Or amntInDTxt.Location.Y > CsizeY.Value Then
                digitY.Value = 0
            Else
                digitY.Value = amntInDTxt.Location.Y
            End If

        End If
    End Sub



    ''' <summary>
    ''' Enables the multi-line settings and shows the amntLine guide only while multi-line is
    ''' ticked.
    ''' </summary>
    Private Sub multiLine_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles multiLine.CheckedChanged
        If multiLine.Checked = True Then
            GroupBox1.Enabled = True
            Label27.Enabled = True
            nLineY.Enabled = True
            nLineX.Enabled = True
            Label26.Enabled = True
            Label28.Enabled = True
            maxline.Enabled = True
            Label17.Enabled = True
            nLineLength.Enabled = True
            amntLine.Visible = True

        Else
            GroupBox1.Enabled = False
            Label27.Enabled = False
            nLineY.Enabled = False
            nLineX.Enabled = False
            Label26.Enabled = False
            Label28.Enabled = False
            maxline.Enabled = False
            Label17.Enabled = False
            nLineLength.Enabled = False
            amntLine.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' The guide height is 20 pixels for each line after the first, so maxline 3 gives 40 pixels
    ''' and maxline 1 gives 0.
    ''' </summary>
    Private Sub maxline_ValueChanged(sender As System.Object, e As System.EventArgs) Handles maxline.ValueChanged
        Dim te As Decimal
        te = maxline.Value - 1
        amntLine.Height = Convert.ToInt32(20 * te)

    End Sub

    ''' <summary>
    ''' Dragging the multi-line guide sets nLineX and nLineY, which in turn run the ValueChanged
    ''' handlers below and set Left and Top again to the same values.
    ''' </summary>
    Private Sub amntLine_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles amntLine.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then
            amntLine.Location = Panel1.PointToClient(MousePosition) - New Point(amntLine.Width / 2, amntLine.Height / 2)
            If amntLine.Location.X < 0 Or amntLine.Location.X > CsizeX.Value Then
                nLineX.Value = 0
            Else
                nLineX.Value = amntLine.Location.X
            End If
            If amntLine.Location.Y < 0 Or amntLine.Location.Y > CsizeY.Value Then
                nLineY.Value = 0
            Else
                nLineY.Value = amntLine.Location.Y
            End If

        End If
    End Sub

    ''' <summary>
    ''' Keeps the guide in step with values typed into the spin boxes, not only with drags.
    ''' </summary>
    Private Sub nLineX_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nLineX.ValueChanged
        amntLine.Left = Convert.ToInt32(nLineX.Value)
        amntLine.Refresh()
    End Sub

    Private Sub nLineY_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nLineY.ValueChanged
        amntLine.Top = Convert.ToInt32(nLineY.Value)
        amntLine.Refresh()
    End Sub

    Private Sub nLineLength_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nLineLength.ValueChanged
        amntLine.Width = Convert.ToInt32(nLineLength.Value)
        amntLine.Refresh()
    End Sub
    ''' <summary>
    ''' Dragging the top panel moves the borderless window. The pointA/pointB offsets recorded on
    ''' MouseDown keep the cursor at the same spot on the window. If the hover handler left the
    ''' SizeWE cursor, the width is changed instead.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove

        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            If Me.Cursor = Cursors.SizeWE Then
                Me.Width = MousePosition.X - Me.Location.X
            Else
                Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the window's top-left corner in screen coordinates; the move
    ''' handler needs it.
    ''' </summary>
    Private Sub toppanel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y

    End Sub

    ''' <summary>
    ''' Chooses a resize cursor when the pointer is within 12 pixels of the right or bottom edge,
    ''' with the corner checked first. For a window at X = 100 with width 500, any X of 588 or more
    ''' counts as the right edge.
    ''' </summary>
    Private Sub reportsum_MouseHover(sender As Object, e As System.EventArgs) Handles Me.MouseHover, toppanel.MouseHover
        If MousePosition.Y >= Me.Location.Y + Me.Height - 12 And MousePosition.X >= Me.Location.X + Me.Width - 12 Then
            Me.Cursor = Cursors.SizeNWSE
        ElseIf MousePosition.X >= Me.Location.X + Me.Width - 12 Then
            Me.Cursor = Cursors.SizeWE
        ElseIf MousePosition.Y >= Me.Location.Y + Me.Height - 12 Then
            Me.Cursor = Cursors.SizeNS
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub reportsum_MouseLeave(sender As Object, e As System.EventArgs) Handles Me.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Resizes according to whichever cursor the hover handler last set; with any other cursor, a
    ''' left-button drag does nothing here.
    ''' </summary>
    Private Sub reportsum_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            If Me.Cursor = Cursors.SizeWE Then
                Me.Width = MousePosition.X - Me.Location.X
            ElseIf Me.Cursor = Cursors.SizeNS Then
                Me.Height = MousePosition.Y - Me.Location.Y
            ElseIf Me.Cursor = Cursors.SizeNWSE Then
                Me.Width = MousePosition.X - Me.Location.X
                Me.Height = MousePosition.Y - Me.Location.Y
            End If
        End If

    End Sub

    Private Sub closeL_Click(sender As System.Object, e As System.EventArgs) Handles closeL.Click
        Me.Close()
    End Sub

    Private Sub minL_Click(sender As System.Object, e As System.EventArgs) Handles minL.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' Discards any earlier help overlay, runs help_function, then starts the overlay just under
    ''' full opacity so that Timer1 can fade it.
    ''' </summary>
    Private Sub helpL_Click(sender As System.Object, e As System.EventArgs) Handles helpL.Click
        TextForm.Dispose()
        help_function()

        TextForm.Opacity = 0.99
        Timer1.Start()
    End Sub
    ''' <summary>
    ''' A single font kept for the form's lifetime and reused on every help repaint, rather than
    ''' created in each Paint.
    ''' </summary>
    Private ReadOnly helpFont As New Font("Arial", 14)

    Private Sub TextForm_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles TextForm.Paint

        Dim myBrush As Brush
        myBrush = Brushes.OrangeRed
        ' Each hint is drawn at the screen position of its control, 17 pixels above it.
        e.Graphics.DrawString("▼Step 1. Select your cheque image.", helpFont, myBrush, Button7.PointToScreen(New Point(0, -17)))

        e.Graphics.DrawString("▼Step 2. Drag and drop to set up your printing area", helpFont, myBrush, nameTxt.PointToScreen(New Point(0, -17)))

        e.Graphics.DrawString("▼Step 3.(Optional)Set Multiline of your amount printing area.", helpFont, myBrush, multiLine.PointToScreen(New Point(0, -17)))

        e.Graphics.DrawString("▼Step 4. Set your printing area length", helpFont, myBrush, payto_L.PointToScreen(New Point(0, -17)))
    End Sub
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick lowers the opacity by 0.007, so starting from 0.99 the overlay is gone after
        ' roughly 140 ticks. Form.Opacity clamps at 0, which lets the equality test below be met.
        TextForm.Opacity -= 0.007
        If TextForm.Opacity = 0 Then
            TextForm.Dispose()
            Timer1.Stop()
        End If

    End Sub
    ''' <summary>
    ''' Toggles between filling the primary screen's working area and the size and position saved
    ''' before. Being exactly the working-area size is what counts as maximized.
    ''' </summary>
    Private Sub maxL_Click_1(sender As System.Object, e As System.EventArgs) Handles maxL.Click
        If Size = (Screen.PrimaryScreen.WorkingArea.Size) Then
            Size = minimizesize
            Location = minimizelocation
        Else
            minimizelocation = Me.Location
            minimizesize = Me.Size
            Size = Screen.PrimaryScreen.WorkingArea.Size
            Location = New Point(0, 0)
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the title panel does the same toggle as the maximize label.
    ''' </summary>
    Private Sub toppanel_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDoubleClick
        If Size = (Screen.PrimaryScreen.WorkingArea.Size) Then
            Me.Size = minimizesize
            Me.Location = minimizelocation
        Else
            minimizelocation = Me.Location
            minimizesize = Me.Size
            Me.Size = Screen.PrimaryScreen.WorkingArea.Size
            Me.Location = New Point(0, 0)
        End If
    End Sub


    ''' <summary>
    ''' Shows the bearer box and enables its coordinates only while the option is ticked. When it is
    ''' unticked, saveasBtn_Click stores -1 for both coordinates.
    ''' </summary>
    Private Sub bearer_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles bearer.CheckedChanged
        If bearer.Checked = False Then
            bearerX.Enabled = False
            bearerY.Enabled = False
            bearTXT.Hide()
        Else
            bearerX.Enabled = True
            bearerY.Enabled = True
            bearTXT.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the A/C payee box and its coordinates.
    ''' </summary>
    Private Sub acPayee_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles acPayee.CheckedChanged
        If acPayee.Checked = False Then
            acX.Enabled = False
            acY.Enabled = False
            acTXT.Hide()
        Else
            acX.Enabled = True
            acY.Enabled = True
            acTXT.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same drag rule as the other boxes, writing to bearerX and bearerY.
    ''' </summary>
    Private Sub bearTXT_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles bearTXT.MouseMove


        If Control.MouseButtons = MouseButtons.Left Then
            bearTXT.Location = Panel1.PointToClient(MousePosition) - New Point(bearTXT.Width / 2, bearTXT.Height / 2)
            If bearTXT.Location.X < 0 Or bearTXT.Location.X > CsizeX.Value Then
                bearerX.Value = 0
            Else
                bearerX.Value = bearTXT.Location.X
            End If
            If bearTXT.Location.Y < 0 Or bearTXT.Location.Y > CsizeY.Value Then
                bearerY.Value = 0
            Else
                bearerY.Value = bearTXT.Location.Y
            End If

        End If
    End Sub
End Class
