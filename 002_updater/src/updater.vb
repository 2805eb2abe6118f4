' Copies every file from the "updatefile" folder beside the running executable into the
' executable's own folder, reporting progress on a bar and a percent label. Clicking Button1
' starts the copy; when it finishes, the button's caption becomes "Done", and a second click
' deletes the "updatefile" folder and closes the form.
Imports System.Net
Imports System.IO
Imports System.Reflection
Public Class updater


    Private Sub updater_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' Copies in 1024-byte chunks on the UI thread, so the bar's maximum is the combined size of
    ''' all source files and each chunk adds its byte count.
    ''' </summary>
    Private Sub downloadFile(ByVal srcPath As String, ByVal destPath As String)

        Dim srcSize As Long
        Dim progress As Double = 0

        Dim filenames As New List(Of String)

        Dim di As New DirectoryInfo(srcPath & "\updatefile\")
        Dim rgFiles As FileInfo() = di.GetFiles()

        ' Sizes are summed before copying so the percentage covers the whole batch, not each file.
        For Each fi In rgFiles
            filenames.Add(fi.Name)
            srcSize += fi.Length
        Next

        ProgressBar1.Maximum = srcSize

        For i As Integer = 0 To filenames.Count - 1
            Dim filepath As String = srcPath & "\updatefile\" & filenames(i)

            Using fsSrc As New FileStream(filepath, FileMode.Open)
                ' FileMode.Create truncates any existing file of the same name, so each target is
                ' fully replaced.
                Using fsDest As New FileStream(srcPath & "\" & filenames(i), FileMode.Create)

                    Dim byteRead As Int32
                    Dim fileLenth As Long = fsSrc.Length
                    Dim buffer(1023) As Byte

                    While fsSrc.Position < fileLenth
                        ' The last read of a file may be short: a 2500-byte file reads 1024, 1024,
                        ' then 452 bytes.
                        byteRead = fsSrc.Read(buffer, 0, 1024)
                        fsDest.Write(buffer, 0, byteRead)
                        ' Failures while updating the display are swallowed so the copy itself
                        ' continues.
                        Try
                            ProgressBar1.Value += byteRead

                            ' With 3000 bytes in total, the first chunk gives 1024 / 3000 * 100,
                            ' shown as "34.13%".
                            progress = ProgressBar1.Value / srcSize
                            progress = progress * 100
                            percent.Text = progress.ToString("0.00") & "%"
                            percent.Refresh()
                        Catch ex As Exception

                        End Try

                        ' Lets the form repaint and handle input while the copy loop runs on the
                        ' UI thread.
                        Application.DoEvents()

                    End While


                    fsDest.Flush()
                    fsDest.Close()
                    fsSrc.Close()
                End Using
            End Using
        Next
        percent.Text = "100%"
        Button1.Text = "Done"
        Button1.Enabled = True
        MsgBox("Update install complete")

    End Sub


    Private Sub downloadFile_ProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        ProgressBar1.Maximum = e.TotalBytesToReceive
        ProgressBar1.Value = e.BytesReceived

        Application.DoEvents()

        If e.ProgressPercentage = 100 Then


        End If
    End Sub


    Private Sub client_DownloadProgressChanged(ByVal sender As System.Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The caption doubles as state: "Done" is only set after every file has been copied.
        If Button1.Text = "Done" Then
            System.IO.Directory.Delete(Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "updatefile"), True)
            Me.Close()
        Else
            ' Disabled so DoEvents during the copy cannot start a second copy.
            Button1.Enabled = False

            Try
                downloadFile(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "")
            Catch ex As Exception
                ' Re-enabled so the user can retry after a failure.
                Button1.Enabled = True
                MsgBox("Update install failed: " & ex.Message)
            End Try
        End If
    End Sub
End Class
