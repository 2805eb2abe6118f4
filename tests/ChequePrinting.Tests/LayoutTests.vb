''' <summary>
''' Checks the print-layout window: creating, saving and deleting style profiles in settingprofile,
''' opening on the profile a book uses, building a cheque picture from a scanned image, and choosing
''' fonts. Layout seeds a book and opens the window from the main window's default instance. Profile
''' reads one profile row by name, and Mouse raises mouse events on a picture box for the scan
''' window. Saving with Button1 is followed by checks on the table, My.Settings and the main
''' window's profile label.
''' </summary>
Public Class LayoutTests

    Private Shared Function Layout() As prntsetting
        Ui.AddBook("Book A", "000101", "000150")
        Dim main As mainmenu = Cheque_Printing__prototype.My.MyProject.Forms.mainmenu
        main.Show()
        ' ToolStripButton5 opens the layout window, and Pump lets its loading finish before the
        ' default instance is returned.
        main.ToolStripButton5.PerformClick()
        Ui.Pump()
        Return Cheque_Printing__prototype.My.MyProject.Forms.prntsetting
    End Function

    Private Shared Function Profile(ByVal name As String) As DataRow
        ' SingleOrDefault returns Nothing when the profile is absent, which the deletion check
        ' relies on, and it throws if more than one row matches.
        Return Ui.Sql("SELECT * FROM settingprofile WHERE profileName = @p0", name).Rows.Cast(Of DataRow)().SingleOrDefault()
    End Function

    Private Shared Sub Mouse(ByVal box As PictureBox, ByVal name As String, ByVal x As Integer, ByVal y As Integer)
        ' OnMouseDown, OnMouseMove and OnMouseUp are protected members of Control, so they are
        ' called by reflection with a single left-button event at the given point.
        GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(
            box, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub ProfilesAreCreatedSavedAndDeletedAndTheMainWindowFollows()
        Ui.Run(
            Sub()
                Dim form As prntsetting = Layout()
                Assert.Equal("default", form.profileCb.Text)
                Assert.Equal(80D, form.paytoX.Value)
                Assert.Equal(700, form.chequeshape.Width)

                Ui.Answer("wide")
                ' Save as copies the current values into a new profile, so wide starts with areaX
                ' at 80. Pointing the book at wide makes the main window follow it.
                form.saveasBtn.PerformClick()
                Assert.Equal("wide", form.profileCb.Text)
                Assert.Equal(80D, Profile("wide")("areaX"))
                Ui.Sql("UPDATE bankche SET styleProfile = 'wide'")

                form.paytoX.Value = 120
                form.CsizeX.Value = 800
                form.acPayee.Checked = True
                form.acX.Value = 30
                form.acY.Value = 20
                form.TabControl1.SelectedTab = form.TabPage3
                ' With the split set to none, the date format is stored without separators, so
                ' MM/dd/yy becomes MMddyy.
                form.dateFormatCB.Text = "MM/dd/yy"
                form.splitCB.Text = "none"
                form.datePreview.PerformClick()
                form.Button8.PerformClick()
                ' Button1 stores the changes, resizes chequeshape to the new CsizeX of 800, and
                ' copies the values into My.Settings.
                form.Button1.PerformClick()

                Dim saved As DataRow = Profile("wide")
                Assert.Equal({120D, 800D, 30D, 20D, 1D}, {saved("areaX"), saved("CsizeX"), saved("acpayX"), saved("acpayY"), saved("datespacing")})
                Assert.Equal("MMddyy", saved("dateformat"))
                Assert.Contains("Saved", Ui.Messages)
                Assert.Equal(800, form.chequeshape.Width)
                Assert.Equal("wide", Cheque_Printing__prototype.My.MyProject.Forms.mainmenu.profileLBL.Text)
                Assert.Equal(120, Cheque_Printing__prototype.My.Settings.areaX)
                Assert.Equal("MMddyy", Cheque_Printing__prototype.My.Settings.dateformat)

                Ui.Answer("Yes")
                ' Deleting the profile in use moves the book back to the default profile.
                form.Button4.PerformClick()
                Assert.Null(Profile("wide"))
                Assert.Equal("default", Ui.Sql("SELECT styleProfile FROM bankche").Rows(0)(0))
                Assert.Contains("Profile deleted", Ui.Messages)
            End Sub)
    End Sub

    <Theory>
    <InlineData("", "Invalid profile name")>
    <InlineData("default", "Profile name existed, please use different name.")>
    <InlineData(Nothing, "Default profile cannot be deleted")>
    Public Sub AProfileNeedsANewNameAndTheDefaultOneStays(ByVal name As String, ByVal message As String)
        Ui.Run(
            Sub()
                Dim form As prntsetting = Layout()
                ' When name is Nothing, the case deletes the default profile instead of saving a
                ' new one. Every case ends with its message and still only one profile row.
                If name Is Nothing Then
                    form.Button4.PerformClick()
                Else
                    Ui.Answer(name)
                    form.saveasBtn.PerformClick()
                End If
                Assert.Equal(message, Ui.Messages.Last())
                Assert.Equal(1, Ui.Sql("SELECT * FROM settingprofile").Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub AScannedChequeIsCroppedSizedAndShownOnTheChequeShape()
        Ui.Run(
            Sub()
                Dim scannedFile As String = Path.Combine(Ui.Folder, "cheque.png")
                ' A plain 761 by 451 image is saved to a file, and that file's path is queued as
                ' the answer to the scan window's file dialog.
                Using scanned As New Bitmap(761, 451)
                    Using g As Graphics = Graphics.FromImage(scanned)
                        g.Clear(Color.LightGreen)
                    End Using
                    scanned.Save(scannedFile)
                End Using
                Dim form As prntsetting = Layout()
                Ui.Answer(Ui.Window(Of scan)(
                    Sub(s)
                        s.brwBTN.PerformClick()
                        ' The picture loads after the click, so the test waits for it to appear
                        ' before cropping.
                        Ui.Until(Function() s.PictureBox1.Image IsNot Nothing)
                        s.step1btn.PerformClick()
                        ' Dragged up and to the left, from the selection's far corner.
                        Mouse(s.PictureBox1, "OnMouseDown", 410, 210)
                        ' Dragging from (410, 210) to (10, 10) selects 400 by 200 pixels, which is
                        ' the size the background image ends up with.
                        Mouse(s.PictureBox1, "OnMouseMove", 10, 10)
                        Mouse(s.PictureBox1, "OnMouseUp", 10, 10)
                        s.step2btn.PerformClick()
                        ' 650 by 320 becomes the cheque size in CsizeX and CsizeY, while the
                        ' picture keeps its cropped size of 400 by 200.
                        s.stp3W.Value = 650
                        s.stp3H.Value = 320
                        s.finishbtn.PerformClick()
                    End Sub), scannedFile)
                form.Button7.PerformClick()

                Assert.Equal(650D, form.CsizeX.Value)
                Assert.Equal(320D, form.CsizeY.Value)
                Assert.Equal(New Size(400, 200), form.chequeshape.BackgroundImage.Size)

                form.Button1.PerformClick()
                Dim picture As String = CStr(Profile("default")("chepic"))
                ' The picture is saved under the cheque paper folder, named after the profile, and
                ' its path is stored relative to the data folder.
                Assert.Equal("cheque paper/default-cheque.png", picture)
                Using saved As Image = Image.FromFile(Path.Combine(Ui.Folder, picture))
                    Assert.Equal(New Size(400, 200), saved.Size)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub TheLayoutWindowOpensOnTheActiveProfileWithItsValues()
        Ui.Run(
            Sub()
                Dim form As prntsetting = Layout()
                Ui.Answer("wide")
                form.saveasBtn.PerformClick()
                Ui.Sql("UPDATE bankche SET styleProfile = 'wide'")
                form.paytoX.Value = 120
                form.Button1.PerformClick()
                form.Close()

                ' Reopening from the main window loads the profile the book uses, together with
                ' the value saved before the window was closed.
                Cheque_Printing__prototype.My.MyProject.Forms.mainmenu.ToolStripButton5.PerformClick()
                Ui.Pump()
                form = Cheque_Printing__prototype.My.MyProject.Forms.prntsetting
                Assert.Equal("wide", form.profileCb.Text)
                Assert.Equal(120D, form.paytoX.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub AChosenFontOutlivesTheFontDialogShownAgain()
        Ui.Run(
            Sub()
                Dim form As prntsetting = Layout()
                form.TabControl1.SelectedTab = form.TabPage2
                ' Each queued answer takes the place of the font dialog: it picks a point size in
                ' the first list box and presses OK.
                Dim size = Function(points As String) CType(
                    Sub(dialog As Form)
                        dialog.Controls.OfType(Of ListBox)().First().SelectedItem = points
                        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                    End Sub, Action(Of Form))
                Ui.Answer(size("12"), size("18"))
                form.Button5.PerformClick()
                Dim shown As Font = form.previewTextbox.Font
                form.Button5.PerformClick()

                ' sizeLBL shows the second choice, 18, and the font captured after the first
                ' choice must still be usable afterwards.
                Assert.Equal("18pt", form.sizeLBL.Text)
                ' The window kept showing the first choice while the dialog was open again.
                Assert.True(shown.GetHeight() > 0)
            End Sub)
    End Sub

End Class
