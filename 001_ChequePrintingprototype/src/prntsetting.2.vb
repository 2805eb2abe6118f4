' Lets the user position the fields of a cheque layout: each numeric control moves or resizes one
' text box on the form as its value changes. On load, the profile list is filled, the saved
' profile is applied with ValueSet, settings are read, and ValueLoad runs. Button3 deletes any new
' picture file and repeats ValueSet then ValueLoad for the profile named in profileCb. Button2
' only hides the form.
Partial Public Class prntsetting
    Inherits System.Windows.Forms.Form

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' The Or keeps every class style bit already set by the base form and adds this one
            ' flag.
            cp.ClassStyle = cp.ClassStyle Or 131072
            Return cp
        End Get
    End Property

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hiding keeps this instance and its control values, so the next Show does not raise Load
        ' again and the layout is not reloaded.
        Me.Hide()
    End Sub
    'HELP FUNCTION
    Private Sub help_function()
        ' The helper form is borderless, maximized, left out of the taskbar and starts at zero
        ' opacity. TransparencyKey equals BackColor, so its background pixels show through.
        TextForm = New System.Windows.Forms.Form
        With TextForm
            .BackColor = Color.DimGray
            .TransparencyKey = Color.DimGray
            .FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            .ShowInTaskbar = False
            .WindowState = System.Windows.Forms.FormWindowState.Maximized
            .Opacity = 0
            ' Passing Me makes this form the owner, so the helper stays above it and closes with
            ' it.
            .Show(Me)

        End With

        Dim Cl As Color

    End Sub


    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The profile list is loaded first, so that ValueSet can select the saved profile in it.
        ' The saved profile is applied before ValueLoad runs. Button3 uses the same ValueSet then
        ' ValueLoad order to reload a layout.
        dropboxload()
        ValueSet(My.Settings.profile)

        get_setting_value()
        ValueLoad()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The picture change flag is cleared before the reload, so the picture state starts fresh.
        picChange = 0
        ' An empty newpic means there is no new picture file to remove.
        If newpic <> "" Then
            ' Delete errors are swallowed and the delete stops at the first error, so the
            ' click returns even if the file cannot be removed.
            While System.IO.File.Exists(newpic)
                Try
                    System.IO.File.Delete(newpic)
                Catch ex As Exception
                    Exit While
                End Try
            End While
        End If
        ' Cleared so that a later click does not try to delete the same path again.
        newpic = ""
        ' This reloads the profile currently shown in profileCb, which may differ from the saved
        ' My.Settings.profile used on load.
        ValueSet(profileCb.Text)
        ValueLoad()
    End Sub

    Private Sub paytoX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paytoX.ValueChanged
        'name textbox X
        nameTxt.Left = paytoX.Value
        ' Refresh repaints the box right away, so the move shows while the value is still
        ' changing.
        nameTxt.Refresh()
    End Sub

    Private Sub paytoY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles paytoY.ValueChanged 'name TEXTBOX Y
        nameTxt.Top = paytoY.Value
        nameTxt.Refresh()
    End Sub

    Private Sub amnttxtX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles amnttxtX.ValueChanged
        amntTxt.Left = amnttxtX.Value
        amntTxt.Refresh()
    End Sub

    Private Sub amnttxtY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles amnttxtY.ValueChanged
        amntTxt.Top = amnttxtY.Value
        amntTxt.Refresh()
    End Sub

    Private Sub dateX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateX.ValueChanged
        dateTXT.Left = dateX.Value
        dateTXT.Refresh()
    End Sub

    Private Sub dateY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateY.ValueChanged
        dateTXT.Top = dateY.Value
        dateTXT.Refresh()
    End Sub

    Private Sub digitX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles digitX.ValueChanged
        amntInDTxt.Left = digitX.Value
        amntInDTxt.Refresh()
    End Sub

    Private Sub digitY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles digitY.ValueChanged
        amntInDTxt.Top = digitY.Value
        amntInDTxt.Refresh()
    End Sub

    Private Sub area3Lnum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles area3Lnum.ValueChanged
        ' This value sets the width of the amount text box, not its position.
        amntTxt.Width = area3Lnum.Value
        amntTxt.Refresh()
    End Sub

    Private Sub area1Lnum_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles area1Lnum.ValueChanged
        ' This value sets the width of the name text box. area3Lnum does the same for the amount
        ' box.
        nameTxt.Width = area1Lnum.Value
        nameTxt.Refresh()
    End Sub

    Private Sub bearerX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bearerX.ValueChanged
        bearTXT.Left = bearerX.Value
        bearTXT.Refresh()
    End Sub

    Private Sub bearerY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bearerY.ValueChanged
        bearTXT.Top = bearerY.Value
        bearTXT.Refresh()
    End Sub

    Private Sub acX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acX.ValueChanged
        acTXT.Left = acX.Value
        acTXT.Refresh()
    End Sub

    Private Sub acY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acY.ValueChanged
        acTXT.Top = acY.Value
        acTXT.Refresh()
    End Sub

End Class
