''' <summary>
''' Checks the updater form in the program folder: the first click of Button1 is expected to copy
''' the files under updatefile beside the program and show Done, and the second to delete updatefile
''' and dispose the form.
''' </summary>
Public Class UpdaterTests

    <Fact>
    Public Sub InstallCopiesUpdateFilesBesideTheProgramThenDoneRemovesThem()
        Ui.Run(
            Sub()
                Dim programFolder As String = AppDomain.CurrentDomain.BaseDirectory
                ' The updater runs from the program folder rather than Ui.Run's temporary one;
                ' Ui.Run sets the folder back afterwards.
                Environment.CurrentDirectory = programFolder
                Directory.CreateDirectory(Path.Combine(programFolder, "updatefile"))
                File.WriteAllText(Path.Combine(programFolder, "updatefile", "new-part.txt"), New String("x"c, 5000))
                Dim form As New Global.updater.updater()
                form.Show()

                form.Button1.PerformClick()

                Assert.Equal(New String("x"c, 5000), File.ReadAllText(Path.Combine(programFolder, "new-part.txt")))
                Assert.Equal("100%", form.percent.Text)
                Assert.Equal("Done", form.Button1.Text)
                Assert.Contains("Update install complete", Ui.Messages)

                form.Button1.PerformClick()

                Assert.False(Directory.Exists(Path.Combine(programFolder, "updatefile")))
                Assert.True(form.IsDisposed)
                File.Delete(Path.Combine(programFolder, "new-part.txt"))
            End Sub)
    End Sub

End Class
