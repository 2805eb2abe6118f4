Partial Public Class scan
    ''' <summary>
    ''' Path of the cheque picture; the caller may set it before the form loads, and Browse or the
    ''' step 1 skip box change it later. An empty string means no picture, and Finish then copies
    ''' only the sizes.
    ''' </summary>
    Public chequephoto As String = ""
    ''' <summary>
    ''' Width and height that the caller may preset. They fill the step 3 boxes on load and are
    ''' reset to 0 whenever the form closes through Cancel or Finish.
    ''' </summary>
    Public csizex As Decimal = 0
    Public csizey As Decimal = 0
    ''' <summary>
    ''' Stays 0 until a file is chosen through Browse. Unticking the step 1 skip box uses it to
    ''' decide whether a picture can be restored.
    ''' </summary>
    Private flag = 0
    Private pointA As Integer
    Private pointB As Integer
    Private WithEvents TextForm As New Form
    Private selecting As Boolean
    ''' <summary>
    ''' Stored in PictureBox1 client coordinates. Width and height go negative when the drag runs up
    ''' or left of the start point.
    ''' </summary>
    Private selection As Rectangle

    Public Sub New()
        InitializeComponent()
        AddHandler PictureBox1.MouseDown, AddressOf PictureBox1_MouseDown
    End Sub

    ''' <summary>
    ''' Adds the drop-shadow class style to the window class this form is created with.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Const CS_DROPSHADOW As Integer = &H20000
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_DROPSHADOW
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Builds a fresh maximized overlay window, filled with DimGray and keyed transparent. Only the
    ''' text drawn by TextForm_Paint shows through. It starts fully invisible and is owned by this
    ''' form.
    ''' </summary>
    Private Sub help_function()
        TextForm = New Form
        With TextForm
            .BackColor = Color.DimGray
            .TransparencyKey = Color.DimGray
            .FormBorderStyle = 0
            .ShowInTaskbar = False
            .WindowState = 2
            .Opacity = 0.0
            .Show(Me)
        End With
    End Sub

    ''' <summary>
    ''' Every step control starts disabled. Step 1 is unlocked only when the caller passed a photo
    ''' path, and step 3 is prefilled only when both preset sizes are positive.
    ''' </summary>
    Private Sub scan_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        step2btn.Enabled = False
        step2ckbox.Enabled = False

        step2lbl.Enabled = False
        step2btn.Enabled = False
        step1btn.Enabled = False

        stp3H.Enabled = False
        step3hlbl.Enabled = False
        step3lbl.Enabled = False

        stp3W.Enabled = False
        step3wlbl.Enabled = False

        PictureBox1.Enabled = False
        finishbtn.Enabled = False

        stp1tick.Visible = False
        stp2tick.Visible = False

        If chequephoto <> "" Then

            PictureBox1.ImageLocation = chequephoto
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            step1btn.Enabled = True

        ElseIf chequephoto = "" Then
            PictureBox1.ImageLocation = Nothing
        End If

        If csizex > 0 And csizey > 0 Then

            ' Height goes to stp3H and width to stp3W. Per the help text these are hundredths of
            ' an inch, so 7 x 3.5 inches is entered as 700 x 350.
            stp3H.Value = csizey
            stp3W.Value = csizex

        End If
    End Sub

    ''' <summary>
    ''' Locks step 1 and opens step 2: the picture becomes selectable for cropping, or the crop can
    ''' be skipped with the checkbox.
    ''' </summary>
    Private Sub step1btn_Click(sender As Object, e As EventArgs) Handles step1btn.Click
        step2ckbox.Enabled = True
        step2lbl.Enabled = True
        stp1chkbox.Enabled = False
        brwBTN.Enabled = False
        step1btn.Enabled = False
        PictureBox1.Enabled = True
        stp1tick.Visible = True

    End Sub

    Private Sub brwBTN_Click(sender As Object, e As EventArgs) Handles brwBTN.Click

        OpenFileDialog1.Filter = "All Images|*.jpg; *.bmp; *.png"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            chequephoto = OpenFileDialog1.FileName
            PictureBox1.ImageLocation = chequephoto
            ' File name without its folder. It becomes the temp file suffix, as in "cheque
            ' paper/temp/<profile>-cheque.png".
            prntsetting.extension = OpenFileDialog1.SafeFileName
            PictureBox1.Refresh()
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        End If

        ' Clicking Browse and then cancelling keeps any earlier path, so step 1 stays unlocked if
        ' a picture was already there.
        If chequephoto <> "" Then
            flag = 1
            step1btn.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' The bmp argument is not read. The picture currently shown is rescaled to the control's exact
    ''' size, so selection pixels in control coordinates match the stretched display. The returned
    ''' bitmap is new and belongs to the caller.
    ''' </summary>
    Private Function CropBitmap(ByRef bmp As Image, ByVal selection As Rectangle) As Image
        Using bmp1 As New Bitmap(PictureBox1.Image, PictureBox1.Width, PictureBox1.Height)
            Dim newBitmap As New Bitmap(selection.Width, selection.Height)
            Using g = Graphics.FromImage(newBitmap)
                g.DrawImage(bmp1, 0, 0, selection, GraphicsUnit.Pixel)
            End Using
            Return newBitmap
        End Using
    End Function

    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A left press starts a new selection at the mouse point; PictureBox1_MouseMove sizes it
        ' and PictureBox1_Paint draws it.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            selecting = True
            selection = New Rectangle(e.Location, New Size)
        End If
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If selecting Then
            selection.Width = e.X - selection.X
            selection.Height = e.Y - selection.Y

            ' Only the upper bound is capped, and a negative size from dragging up or left is left
            ' as is.
            If selection.Width > PictureBox1.Width Then
                selection.Width = PictureBox1.Width
            End If
            If selection.Height > PictureBox1.Height Then
                selection.Height = PictureBox1.Height
            End If

            ' Any drag movement allows Crop, even a zero-size one; step2btn_Click ignores empty
            ' rectangles.
            step2btn.Enabled = True
            PictureBox1.Refresh()

        End If
    End Sub
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If selecting Then
            Dim pen = Pens.Red
            e.Graphics.DrawRectangle(pen, selection)
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp

        ' Both branches clear selecting, so a mouse-up always ends the drag. The rectangle stays
        ' stored, but Paint stops drawing it.
        If e.Button = Windows.Forms.MouseButtons.Left And selecting And selection.Size <> New Size Then
            selecting = False
        Else
            selecting = False

        End If

    End Sub

    Private Sub step2btn_Click(sender As Object, e As EventArgs) Handles step2btn.Click

        If step2ckbox.Checked = False Then
            ' Normalizes a reversed drag. A drag from (200,150) to (50,40) has X=200 and
            ' Width=-150, which gives r = (50,40)-(200,150), 150 wide and 110 tall.
            Dim r As Rectangle = Rectangle.FromLTRB(Math.Min(selection.Left, selection.Right), Math.Min(selection.Top, selection.Bottom), Math.Max(selection.Left, selection.Right), Math.Max(selection.Top, selection.Bottom))
            If r.Width > 0 And r.Height > 0 Then
                Dim oldImage As Image = PictureBox1.Image
                ' The old image is cloned and both images are disposed once the crop is assigned,
                ' so PictureBox1 holds only the new bitmap.
                Dim copy As Image = DirectCast(oldImage.Clone(), Image)
                PictureBox1.Image = CropBitmap(copy, r)
                copy.Dispose()
                oldImage.Dispose()
                PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage

                PictureBox1.Refresh()
                PictureBox1.Enabled = False
            End If
        End If

        ' Runs whether the crop happened, was skipped or was empty, so step 3 and Finish always
        ' open after this button.
        stp2tick.Visible = True
        step2ckbox.Enabled = False
        PictureBox1.Enabled = False
        step2btn.Enabled = False

        stp3H.Enabled = True

        stp3W.Enabled = True

        finishbtn.Enabled = True


    End Sub

    Private Sub step2ckbox_CheckedChanged(sender As Object, e As EventArgs) Handles step2ckbox.CheckedChanged
        If step2ckbox.Checked = True Then
            Dim skip = MsgBox("Crop unecessary edge can improve accuracy of printing, extra edge of picture can affect layout setting accuracy, Do you wish to skip? ", MsgBoxStyle.YesNo, Nothing)

            If skip = MsgBoxResult.Yes Then
                step2btn.Enabled = True
                PictureBox1.Enabled = False
            Else
                ' Unticking here raises CheckedChanged again with Checked False, which runs the
                ' branch below, enabling the picture and disabling Crop.
                step2ckbox.Checked = False
            End If
        ElseIf step2ckbox.Checked = False Then
            step2ckbox.Checked = False
            PictureBox1.Enabled = True
            step2btn.Enabled = False
        End If
    End Sub

    Private Sub cancelbtn_Click(sender As Object, e As EventArgs) Handles cancelbtn.Click

        chequephoto = ""
        csizex = 0
        csizey = 0
        stp3W.Value = 0
        stp3H.Value = 0

        ' Closing first ends ShowDialog as usual, so the windows behind are enabled again.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub step1chkbox_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub finishbtn_Click(sender As Object, e As EventArgs) Handles finishbtn.Click
        ' Relative path, resolved against the current working directory; forward slashes serve
        ' Windows and Linux alike.
        If Not IO.Directory.Exists("cheque paper/temp") Then
            IO.Directory.CreateDirectory("cheque paper/temp")
        End If
        ' The name joins the profile with the browsed file name. If no file was browsed, the
        ' extension is whatever prntsetting already held.
        Dim tempfile As String = "cheque paper/temp/" & prntsetting.profile & "-" & prntsetting.extension

        ' With no picture, only the sizes are handed back; picChange and the saved picture are
        ' left alone.
        If chequephoto = "" Then

            prntsetting.CsizeX.Value = stp3W.Value
            prntsetting.CsizeY.Value = stp3H.Value
            chequephoto = ""
            csizex = 0
            csizey = 0
            stp3W.Value = 0
            stp3H.Value = 0
            PictureBox1.Dispose()
            Me.Close()
            Me.Dispose()
            Return

        ElseIf IO.File.Exists(tempfile) Then

            ' Answering No returns before any reset or close, so the dialog stays open with its
            ' state intact.
            Dim kk = MsgBox("Do you want wish to save changes?", MsgBoxStyle.YesNo, Nothing)
            If kk = MsgBoxResult.Yes Then
                PictureBox1.Image.Save(tempfile)
                PictureBox1.ImageLocation = Nothing
                prntsetting.picture = tempfile
                prntsetting.newpic = tempfile
            Else
                Return
            End If
        Else
            ' A new temp file is recorded only in newpic, while the branch above also updates
            ' picture.
            PictureBox1.Image.Save(tempfile)
            prntsetting.newpic = tempfile

        End If

        prntsetting.picChange = 1

        prntsetting.CsizeX.Value = stp3W.Value
        prntsetting.CsizeY.Value = stp3H.Value
        chequephoto = ""
        csizex = 0
        csizey = 0
        stp3W.Value = 0
        stp3H.Value = 0
        ' The same reset as the no-picture branch above, so the form's public fields carry nothing
        ' into a later read.
        PictureBox1.Dispose()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub stp1chkbox_CheckedChanged(sender As Object, e As EventArgs) Handles stp1chkbox.CheckedChanged
        ' Skipping step 1 clears the path, which later sends Finish down the sizes-only branch.
        If stp1chkbox.Checked = True Then
            Dim skip = MsgBox("Crop unecessary edge can improve accuracy of printing, extra edge of picture can affect layout setting accuracy, Do you wish to skip? ", MsgBoxStyle.YesNo, Nothing)

            If skip = MsgBoxResult.Yes Then
                chequephoto = ""
                step1btn.Enabled = True
                brwBTN.Enabled = False
            Else
                brwBTN.Enabled = True
                step1btn.Enabled = False
                stp1chkbox.Checked = False

            End If
        ElseIf stp1chkbox.Checked = False Then
            If flag = 0 Then
                brwBTN.Enabled = True
                step1btn.Enabled = False
            Else
                ' Restores the path that skipping cleared, taken from the picture still loaded
                ' from Browse.
                chequephoto = PictureBox1.ImageLocation
                brwBTN.Enabled = True
                step1btn.Enabled = True
            End If

        End If
    End Sub

    Private Sub helpL_Click(sender As Object, e As EventArgs) Handles helpL.Click
        ' Disposes any overlay still fading before a new one is built. TextForm is declared
        ' WithEvents, so reassigning it moves the Paint handler to the new form.
        TextForm.Dispose()
        help_function()
        TextForm.Opacity = 0.99
        Timer1.Start()
    End Sub

    Private ReadOnly helpFont As New Font("Arial", 14)
    Private ReadOnly smallHelpFont As New Font("Arial", 13)

    Private Sub TextForm_Paint(sender As Object, e As PaintEventArgs) Handles TextForm.Paint
        Dim Brush As Brush = Brushes.OrangeRed

        ' Positions come from PointToScreen on each step label. They line up with the labels only
        ' while the maximized overlay's client area starts at the screen's top-left corner.
        e.Graphics.DrawString("▼Step 1. You can scan from scanner or search your cheque paper from internet.", helpFont, Brush, step1lbl.PointToScreen(New Point(0, -17)))

        e.Graphics.DrawString("▼Step 2. Crop your cheque paper ", helpFont, Brush, step2lbl.PointToScreen(New Point(0, -17)))

        e.Graphics.DrawString("▼Step 3. Measure your cheque paper in inch.", smallHelpFont, Brush, step3lbl.PointToScreen(New Point(-5, -17)))
        e.Graphics.DrawString("If cheque paper size are 7 inch width X 3.5 inch height," & Environment.NewLine & " you should insert 700width X 350height ", smallHelpFont, Brush, step3wlbl.PointToScreen(New Point(-5, 32)))

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Starting from 0.99 at 0.007 per tick, the fade takes about 142 ticks before the opacity
        ' reaches zero and the overlay is disposed.
        TextForm.Opacity -= 0.007
        If TextForm.Opacity = 0.0 Then
            TextForm.Dispose()
            Timer1.Stop()
        End If
    End Sub

    Private Sub closeL_Click(sender As Object, e As EventArgs) Handles closeL.Click
        Me.Close()
    End Sub
    Private Sub toppanel_MouseDown(sender As Object, e As MouseEventArgs) Handles toppanel.MouseDown
        ' Records the cursor's offset from the form's corner so that dragging keeps the same grip
        ' point.
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub toppanel_MouseMove(sender As Object, e As MouseEventArgs) Handles toppanel.MouseMove
        ' With the button state at this value and a left-right resize cursor showing, the drag
        ' changes the width. Otherwise it moves the form while keeping the offset recorded at
        ' mouse-down.
        If (MouseButtons = 1048576 And Me.Cursor = Cursors.SizeWE) Then

            Me.Width = MousePosition.X - Me.Location.X
        ElseIf (MouseButtons = 1048576) Then

            Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
        End If
    End Sub

End Class
