Imports System.Data.Entity
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Threading
Imports System.Net
Imports System.Text

Partial Public Class mainmenu
    Inherits System.Windows.Forms.Form

    Public Class NativeConstants
        Public Const CS_DROPSHADOW As Integer = &H20000
        Public Const WM_NCPAINT As Integer = &H85
    End Class

    ''' <summary>
    ''' Holds the DWM margin structure that is passed by reference to DwmExtendFrameIntoClientArea.
    ''' </summary>
    Public Class NativeStructs
        ''' <summary>
        ''' Sequential layout keeps the four Integer fields in declaration order, so they marshal
        ''' into the native margin struct as left, right, top and bottom.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> _
        Public Structure MARGINS
            Public leftWidth As Integer
            Public rightWidth As Integer
            Public topHeight As Integer
            Public bottomHeight As Integer
        End Structure
    End Class

    ''' <summary>
    ''' Wraps the desktop window manager entry points from dwmapi; each returns the native result
    ''' code as an Integer.
    ''' </summary>
    Public Class NativeMethods
        <DllImport("dwmapi")> _
        Public Shared Function DwmExtendFrameIntoClientArea(ByVal hWnd As IntPtr, _
         ByRef pMarInset As NativeStructs.MARGINS) As Integer
        End Function
        <DllImport("dwmapi")> _
        Friend Shared Function DwmSetWindowAttribute(ByVal hwnd As IntPtr, _
           ByVal attr As Integer, ByRef attrValue As Integer, _
           ByVal attrSize As Integer) _
           As Integer
        End Function
        ''' <summary>
        ''' The ByRef Integer receives the composition state, nonzero when composition is on.
        ''' </summary>
        <DllImport("dwmapi.dll")> _
            Public Shared Function DwmIsCompositionEnabled(ByRef pfEnabled As Integer) As Integer
        End Function
    End Class

    ''' <summary>
    ''' Resizes the borderless form by hand while the left button is held, choosing the axis from
    ''' whatever resize cursor was set before the drag; with the form at X=100 and the mouse at
    ''' X=700, a SizeWE drag sets Width to 600.
    ''' </summary>
    Private Sub reportsum_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            If Me.Cursor = Cursors.SizeWE Then
                Me.Width = Control.MousePosition.X - Me.Location.X

            ElseIf Me.Cursor = Cursors.SizeNS Then
                Me.Height = Control.MousePosition.Y - Me.Location.Y

            ElseIf Me.Cursor = Cursors.SizeNWSE Then
                Me.Width = Control.MousePosition.X - Me.Location.X
                Me.Height = Control.MousePosition.Y - Me.Location.Y

            End If
        End If


    End Sub


#Region "General control button"


 
    ''' <summary>
    ''' Closes the form only on Yes; No leaves it open with nothing changed.
    ''' </summary>
    Private Sub closeL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeL.Click
        If MsgBox("Are you sure want to quit ?", MsgBoxStyle.YesNo, "Quit") = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub SummaryReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SummaryReportToolStripMenuItem1.Click
        reportsum.Show()

    End Sub

    ''' <summary>
    ''' Copies the number, payee, amount and date from the first four cells of the current
    ''' DataGridView1 row into the shared pv fields before payvoucher opens, so the fields must be
    ''' filled first.
    ''' </summary>
    Private Sub PaymentVoucherToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentVoucherToolStripMenuItem2.Click

        ' With no current cell, CurrentCell is Nothing, so the row lookup throws and the catch
        ' shows "No selected data" instead of opening the voucher.
        Try
            pvpassNo = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(0).Value
            pvpassPayee = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(1).Value
            pvpassAmount = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(2).Value
            pvpassDate = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(3).Value

            payvoucher.Show()
        Catch ex As Exception
            MsgBox("No selected data", , "Payment Voucher")
        End Try

    End Sub

    Private Sub AnalysisReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnalysisReportToolStripMenuItem1.Click
        analysisReport.Show()
    End Sub


    Private Sub maxL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        WindowState = FormWindowState.Maximized
        
    End Sub
    ''' <summary>
    ''' Toggles between filling the primary screen's working area and the size and location saved
    ''' just before the last fill.
    ''' </summary>
    Private Sub maxL_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxL.Click
        ' A form already at working-area size counts as maximized and is put back to the saved
        ' minimizesize and minimizelocation.
        If Me.Size = Screen.PrimaryScreen.WorkingArea.Size Then
            Me.Size = minimizesize
            Me.Location = minimizelocation

        Else
            ' Saves the current bounds before filling the screen, so the next toggle can restore
            ' them.
            minimizelocation = Me.Location
            minimizesize = Me.Size
            Me.Size = Screen.PrimaryScreen.WorkingArea.Size
            Me.Location = New Point(0, 0)

        End If
    End Sub
    ''' <summary>
    ''' Double-clicking the top panel runs the same toggle as the maximize button.
    ''' </summary>
    Private Sub toppanel_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDoubleClick
        If Me.Size = Screen.PrimaryScreen.WorkingArea.Size Then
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
    ''' Disposes the current help overlay before help_function runs, then starts the overlay almost
    ''' opaque so Timer1 can fade it.
    ''' </summary>
    Private Sub helpL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpL.Click
        TextForm.Dispose()
        help_function()
        TextForm.Opacity = 0.99
        Timer1.Start()
    End Sub



    ''' <summary>
    ''' One read-only font is shared by every paint of the help overlay, so no font is built per
    ''' paint.
    ''' </summary>
    Private ReadOnly helpFont As New Font("Arial", 14)

    ''' <summary>
    ''' Draws the five numbered setup hints beside their controls, with offsets from each control
    ''' turned into screen coordinates by PointToScreen.
    ''' </summary>
    Private Sub TextForm_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TextForm.Paint
        Dim textBrush As Brush = Brushes.OrangeRed

        e.Graphics.DrawString("▲Step 1. Setup your cheque paper layout.", helpFont, textBrush, _
                              Panel6.PointToScreen(New Point(160, 28)))
        e.Graphics.DrawString("▼Step 2. Add your cheque book.", helpFont, textBrush, _
                              Panel6.PointToScreen(New Point(2, -19)))
        e.Graphics.DrawString("▲Step 3. Select your cheque book.", helpFont, textBrush, _
                            bankche_CB.PointToScreen(New Point(0, 20)))
        e.Graphics.DrawString("▼Step 4. Fill up your cheque.", helpFont, textBrush, _
                            paytoCB.PointToScreen(New Point(50, -20)))
        e.Graphics.DrawString("▼Step 5. Save and print your cheque.", helpFont, textBrush, _
                            saveprintbtn.PointToScreen(New Point(20, -20)))


    End Sub
   
    ''' <summary>
    ''' Each tick lowers the overlay's opacity by 0.007, so a fade from 0.99 takes about 141 ticks
    ''' before the overlay is disposed and the timer stops.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TextForm.Opacity = TextForm.Opacity - 0.007
      

        If TextForm.Opacity = 0 Then
            TextForm.Dispose()
            Timer1.Stop()
        End If

    End Sub
  
    Private Sub minL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minL.Click
        WindowState = FormWindowState.Minimized
    End Sub

#End Region

    ''' <summary>
    ''' ShowDialog blocks until the print queue window closes, so queue_count runs after any queue
    ''' changes made there.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        printque.ShowDialog()
        queue_count()

    End Sub

    Private Sub AddToPrintingQueueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Only the "CUSTOM" entry shows the free-text currency box; the chosen index is saved to
    ''' settings at once, and convertshow then refreshes the display with the new currency.
    ''' </summary>
    Private Sub currencyCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles currencyCB.SelectedIndexChanged
        If currencyCB.Text = "CUSTOM" Then
            curText.Show()
            
        Else
            curText.Hide()
        End If

        My.Settings.currency = currencyCB.SelectedIndex
        My.Settings.Save()

        convertshow()
    End Sub

    ''' <summary>
    ''' Same flow as the main currency box, for the sub-currency setting and its custom text box.
    ''' </summary>
    Private Sub subcurrencyCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subcurrencyCB.SelectedIndexChanged
        If subcurrencyCB.Text = "CUSTOM" Then
            subcurText.Show()
           
        Else
            subcurText.Hide()
        End If

        My.Settings.subcurrency = subcurrencyCB.SelectedIndex
        My.Settings.Save()

        convertshow()
    End Sub

    ''' <summary>
    ''' Normalizes the cents box when focus leaves it: blank input becomes "00", a number is padded
    ''' to at least two digits ("5" becomes "05", "123" stays "123"), and anything that fails to
    ''' parse becomes "00".
    ''' </summary>
    Private Sub centInDTxt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles centInDTxt.Leave
        Dim cents As Integer
        If centInDTxt.Text = "" Or centInDTxt.Text = " " Or centInDTxt.Text = " " Then
            centInDTxt.Text = "00"
        ElseIf Integer.TryParse(centInDTxt.Text, cents) Then
            centInDTxt.Text = cents.ToString("D2")
        Else
            centInDTxt.Text = "00"
        End If
    End Sub

    ''' <summary>
    ''' Resets the cheque entry fields, putting cents back to "00", the same default the cents box
    ''' uses.
    ''' </summary>
    Private Sub field_clean()
        amntInDTxt.Clear()
        amntTxt.Clear()
        centInDTxt.Text = "00"
        string2 = ""
        paytoCB.Text = ""
    End Sub
  
    ''' <summary>
    ''' Deletes the right-clicked row of the deleted-records grid, using the index stored in
    ''' selected by DataGridView3_CellMouseDown.
    ''' </summary>
    Private Sub RemoveToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveToolStripMenuItem2.Click
        If MsgBox("Do you wish clean remove selected record ? ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Dim CNchk As New SqlCeConnection
            Dim DAchk As SqlCeDataAdapter
            Dim strconnchk As String
            Dim selectchk As String
            Dim boxtype = "deleted"

            ' Opens the local SQL Server Compact file in the data directory and builds an adapter
            ' over history_record for remove_record to use.
            strconnchk = "Data Source=|DataDirectory|\history_record_set.sdf"
            selectchk = "SELECT * FROM history_record"

            CNchk.ConnectionString = strconnchk

            CNchk.Open()
            DAchk = New SqlCeDataAdapter(selectchk, CNchk)

            ' Marks the bound DataRowView as deleted, then remove_record receives the adapter with
            ' the "deleted" box type while the connection is still open.
            CType(DataGridView3.Rows(selected).DataBoundItem, DataRowView).Delete()
            remove_record(DAchk, boxtype)

            CNchk.Close()

            ' Refreshes the deleted-records view after the connection is closed.
            view_deleted()
        End If
    End Sub

    Private Sub RemoveAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllToolStripMenuItem.Click
        If MsgBox("Do you wish clean remove selected record ? ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
    
            Dim CNchk As New SqlCeConnection
            Dim DAchk As SqlCeDataAdapter
            Dim strconnchk As String
            Dim selectchk As String
            Dim boxtype = "deleted"

            strconnchk = "Data Source=|DataDirectory|\history_record_set.sdf"
            selectchk = "SELECT * FROM history_record"

            CNchk.ConnectionString = strconnchk

            CNchk.Open()
            DAchk = New SqlCeDataAdapter(selectchk, CNchk)

            ' The loop bound is evaluated once, and each Delete takes the row out of the bound
            ' view so the next row shifts to index 0; with three rows, row 0 is deleted three
            ' times.
            For i As Integer = 0 To DataGridView3.Rows.Count - 1
                CType(DataGridView3.Rows(0).DataBoundItem, DataRowView).Delete()
            Next
            remove_record(DAchk, boxtype)

            CNchk.Close()

            view_deleted()
        End If
    End Sub

    ''' <summary>
    ''' Clears any selection in DataGridView2 so only this grid shows a selection.
    ''' </summary>
    Private Sub DataGridView3_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView3.CellMouseDown
        DataGridView2.ClearSelection()

        ' Reacts only to right clicks on data rows (a negative index means a header); it stores
        ' the row index, selects that row and opens the context menu at the mouse.
        If e.Button = Windows.Forms.MouseButtons.Right And e.RowIndex >= 0 Then
            selected = e.RowIndex
            DataGridView3.Rows(e.RowIndex).Selected = True
            deletedOption.Show(Control.MousePosition.X, Control.MousePosition.Y)
        End If
    End Sub

    ''' <summary>
    ''' Posts the stored license key as a form field to the deactivation service and returns True
    ''' only if the response body is exactly "true".
    ''' </summary>
    Public Function license_deactv() As Boolean
        Dim responseData As String
        Try

           
            Dim request As WebRequest = WebRequest.Create("http://www.vendor.example/server/lcdb/deactivate.php ")
            request.Method = "POST"
            Dim postData As String = "code4=" & My.Settings.alck
            Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = byteArray.Length

            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()

            Dim response As WebResponse = request.GetResponse()
            ' Writes the HTTP status description to the console.
            Console.WriteLine(CType(response, HttpWebResponse).StatusDescription)
          
            dataStream = response.GetResponseStream()
            Dim reader As New StreamReader(dataStream)

            responseData = reader.ReadToEnd()

            reader.Close()
            dataStream.Close()
            response.Close()

          
        Catch ex As Exception
            ' Any failure in the request or in reading the reply is treated as a "false" reply.
            responseData = "false"
        End Try

        ' Only on a "true" reply are the four license settings cleared; any other reply leaves
        ' them as they were.
        If responseData = "true" Then
            My.Settings.alcc = ""
            My.Settings.alck = ""
            My.Settings.alcs = False
            My.Settings.alct = ""
            Return True
        Else
            Return False

        End If

       
       
    End Function


    ''' <summary>
    ''' Shows the activation dialog modally, then counts activation as done only if all three
    ''' license text settings are non-empty and alcs is True.
    ''' </summary>
    Public Function license_actv() As Boolean
        licenseAtv.ShowDialog()

        If My.Settings.alcc <> "" And My.Settings.alck <> "" And My.Settings.alcs = True And My.Settings.alct <> "" Then
            Return True
         
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Checks the stored license numbers against the digits of the first network adapter that
    ''' reports a non-empty physical address.
    ''' </summary>
    Public Function decodeCC() As Boolean
        Dim cc As Long = My.Settings.alcc
        Dim randomcc As Long = My.Settings.alck
        Dim cpuid As Long
        Dim macAdd As String = Nothing

        Dim recvID As String = Nothing
        For Each adapter As System.Net.NetworkInformation.NetworkInterface In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            macAdd = adapter.GetPhysicalAddress().ToString()
            If macAdd <> "" Then

                Exit For

            End If
        Next

        ' Keeps only the decimal digits of the address; for "001A2B3C4D5E" recvID becomes
        ' "0012345", which Long.Parse reads as 12345.
        For Each c As Char In macAdd
            If Char.IsDigit(c) Then
                recvID += c
            End If
        Next

        ' An address with no digits leaves recvID Nothing, and Long.Parse then throws.
        cpuid = Long.Parse(recvID)


        ' Passes when alcc minus alck equals the parsed number; with alck 1000000, alcc would have
        ' to be 1012345 for the example above.
        If My.Settings.alcc - My.Settings.alck = cpuid Then
            Return True
        Else
            Return False
        End If


    End Function

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        how.Show()
    End Sub

    ''' <summary>
    ''' Copies the database file, relative to the current directory, to
    ''' backup/history_record_set.bak, overwriting any earlier copy, and opens the backup folder
    ''' under the startup path in Explorer.
    ''' </summary>
    Private Sub ExportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem1.Click


        If MsgBox("Do you wish to backup or export your database? (include user setting)", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try


                Dim fi As String = "history_record_set.sdf"
                If System.IO.Directory.Exists("backup") = False Then
                    System.IO.Directory.CreateDirectory("backup")
                End If
                Dim dbs As String = "backup/history_record_set.bak"


                ' If the database file is not found, nothing is copied and no message is shown.
                If System.IO.File.Exists(fi) = True Then
                    System.IO.File.Copy(fi, dbs, True)
                    MsgBox("Successful backup")
                    System.Diagnostics.Process.Start("explorer.exe", Application.StartupPath & "\backup")
                End If
            Catch ex As Exception
                ' A copy failure, such as the file being locked by an open connection, ends here.
                MsgBox("An error occur. Database currently in use.", , "Error")
            End Try
        End If

    End Sub


   
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        If MsgBox("Are you sure want to quit ?", MsgBoxStyle.YesNo, "Quit") = MsgBoxResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        analysisReport.Show()
    End Sub

    ''' <summary>
    ''' Same capture of the selected row for the payment voucher as the menu item, launched from the
    ''' toolbar.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        Try
            pvpassNo = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(0).Value
            pvpassPayee = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(1).Value
            pvpassAmount = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(2).Value
            pvpassDate = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex).Cells(3).Value

            payvoucher.Show()
        Catch ex As Exception
            MsgBox("No selected data", , "Payment Voucher")
        End Try

    End Sub

   
    Private Sub PrintPreviewControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewControl1.Click

    End Sub

    Private Sub SplitContainer2_Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles SplitContainer2.Paint

    End Sub


    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser3.DocumentCompleted, WebBrowser2.DocumentCompleted

    End Sub

    Private Sub toppanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles toppanel.Paint

    End Sub
End Class
