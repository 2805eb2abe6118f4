''' <summary>
''' Checks the main window's help and information features: the help overlay, the how-to window, the
''' about box, currency choices that persist, and the updater window. Each test opens the main
''' window inside Ui.Run and inspects the default form instances from My.Forms.
''' </summary>
Public Class HelpAndUpdateTests

    <Fact>
    Public Sub HelpOverlayHowToWindowAndAboutBoxShow()
        Ui.Run(
            Sub()
                Dim menu As mainmenu = Ui.MainWindow()
                Ui.Click(menu.helpL)
                Assert.True(menu.Timer1.Enabled)
                ' The overlay is identified as an open, borderless form owned by the main window,
                ' with an opacity above 0.9.
                Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.Owner Is menu AndAlso f.Opacity > 0.9 AndAlso f.FormBorderStyle = FormBorderStyle.None)

                menu.ToolStripButton6.PerformClick()
                Assert.True(Cheque_Printing__prototype.My.MyProject.Forms.how.Visible)

                menu.AboutToolStripMenuItem2.PerformClick()
                Dim about As AboutBox1 = Cheque_Printing__prototype.My.MyProject.Forms.AboutBox1
                Assert.Equal("Cheque Printing (prototype)", about.LabelProductName.Text)
                Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
                Assert.Equal("Prints cheques and keeps their history, payment vouchers and reports.", about.TextBoxDescription.Text)
                about.OKButton.PerformClick()
                Assert.False(about.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub CurrencyChoicesAreKeptAcrossARestart()
        Ui.Run(
            Sub()
                Dim menu As mainmenu = Ui.MainWindow()
                menu.currencyCB.SelectedIndex = menu.currencyCB.Items.IndexOf("Euros")
                menu.subcurrencyCB.SelectedIndex = menu.subcurrencyCB.Items.IndexOf("Pence")
                ' Reload discards any unsaved values, so a fresh main window showing Euros and
                ' Pence proves that the choices were written to the settings.
                Cheque_Printing__prototype.My.Settings.Reload()

                Dim again As New mainmenu()
                again.Show()
                Assert.Equal("Euros", again.currencyCB.Text)
                Assert.Equal("Pence", again.subcurrencyCB.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub UpdateOpensTheUpdaterWindow()
        Ui.Run(
            Sub()
                Dim menu As mainmenu = Ui.MainWindow()
                menu.CheckForUpdateToolStripMenuItem.PerformClick()
                Dim updater As updating = Cheque_Printing__prototype.My.MyProject.Forms.updating
                Assert.True(updater.Visible)
                Assert.Equal("Install", updater.Button1.Text)
            End Sub)
    End Sub

End Class
