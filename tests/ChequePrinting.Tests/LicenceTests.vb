''' <summary>
''' Drives the licence window as a user would and checks what mainmenu.license_actv returns, which
''' dialog texts Ui collected in Messages, and which licence settings are left afterwards. Window
''' builds an action that Ui's dialog timer runs on the modal licenseAtv once license_actv shows it.
''' That action fills the name and the four key boxes, records whether Button1 is enabled, clicks it
''' and closes the window. Deactivation is tested directly on license_deactv, with the settings
''' filled in first.
''' </summary>
Public Class LicenceTests

    ' The key's digits that the window compares with the user name "ALICE" (1293577777) stand where
    ' licenseAtv reads them; the other places hold K. The licence server decides on the rest.
    Private Shared ReadOnly AliceKey As String() = {"K17KK", "27KK9", "7KK37", "KK57K"}

    ''' <summary>
    ''' Gives back an action instead of acting at once, because the window exists only after
    ''' license_actv shows it modally; Ui.Answer queues the action and Ui's timer hands it the
    ''' window.
    ''' </summary>
    Private Shared Function Window(ByVal user As String, ByVal key As String(), ByVal result As List(Of Boolean)) As Action(Of Form)
        Return Ui.Window(Of licenseAtv)(
            Sub(w)
                w.username.Text = user
                w.inputA.Text = key(0)
                w.inputB.Text = key(1)
                w.inputZ.Text = key(2)
                w.inputX.Text = key(3)
                ' Read before the click, so the list shows whether the filled fields alone enabled
                ' Activate; the empty-field test expects False here.
                result.Add(w.Button1.Enabled)
                w.Button1.PerformClick()
                ' Closing ends the modal loop, so license_actv can return its result to the test.
                w.Close()
            End Sub)
    End Function

    <Fact>
    Public Sub AWellFormedKeyIsSentToTheLicenceServerWhichRefusesIt()
        Ui.Run(
            Sub()
                Dim enabled As New List(Of Boolean)
                Ui.Answer(Window("Alice", AliceKey, enabled))
                ' license_actv blocks while its window is modal; the queued action works that
                ' window, and Ui's nested timer answers and records any message box raised during
                ' the click.
                Dim activated As Boolean = Cheque_Printing__prototype.My.MyProject.Forms.mainmenu.license_actv()

                Assert.False(activated)
                Assert.Equal({True}, enabled)
                Assert.Equal({"Invalid license key."}, Ui.Messages.ToArray())
                ' Both settings are still as Ui.Run's Reset left them, so the refused key stored
                ' nothing.
                Assert.Equal("", Cheque_Printing__prototype.My.Settings.alcc)
                Assert.False(Cheque_Printing__prototype.My.Settings.alcs)
            End Sub)
    End Sub

    <Theory>
    <InlineData("Bob", "Invalid license key or user/company name.( Please use your payment name as user/company name. )")>
    <InlineData("", "Please insert User/Company name.")>
    Public Sub AKeyThatDoesNotFitTheNameOrAMissingNameIsRefusedBeforeAnyRequest(ByVal user As String, ByVal message As String)
        Ui.Run(
            Sub()
                Dim enabled As New List(Of Boolean)
                Ui.Answer(Window(user, AliceKey, enabled))
                Assert.False(Cheque_Printing__prototype.My.MyProject.Forms.mainmenu.license_actv())
                ' Only the first dialog text is compared.
                Assert.Equal(message, Ui.Messages.First())
            End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyKeyFieldLeavesActivateDisabled()
        Ui.Run(
            Sub()
                Dim enabled As New List(Of Boolean)
                Ui.Answer(Window("Alice", {"K17KK", "27KK9", "7KK37", ""}, enabled))
                Assert.False(Cheque_Printing__prototype.My.MyProject.Forms.mainmenu.license_actv())
                Assert.Equal({False}, enabled)
                ' With Activate disabled the click does nothing, so no dialog is shown at all.
                Assert.Empty(Ui.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeactivationIsRefusedAndKeepsTheLicenceSettings()
        Ui.Run(
            Sub()
                Dim settings As Cheque_Printing__prototype.My.MySettings = Cheque_Printing__prototype.My.Settings
                settings.alcc = "123"
                settings.alck = "45"
                settings.alcs = True
                settings.alct = "Alice"
                ' The settings are filled first so the test can show that a refused deactivation
                ' leaves every one of them as it was.
                Assert.False(Cheque_Printing__prototype.My.MyProject.Forms.mainmenu.license_deactv())
                Assert.Equal({"123", "45", "Alice"}, {settings.alcc, settings.alck, settings.alct})
                Assert.True(settings.alcs)
            End Sub)
    End Sub

End Class
