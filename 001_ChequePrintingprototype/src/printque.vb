' Lists queued cheques from the printq table of the local SQL Server Compact database in a grid
' whose first column is a tick box, and prints or deletes the ticked rows. To print a row, the
' code finds the style profile of its cheque book, copies that profile's layout from
' settingprofile into My.Settings through Setprintprofile, and then fills a PCPrint document from
' four cells of the row. The print dialog keeps appearing until the user accepts it once, and the
' printer settings from that dialog are reused for every later cheque in the run. Deleting rows
' rebuilds the grid by calling the load handler again. The mouse handlers on the top panel share
' pointA and pointB to drag or widen the window.
Imports System.Data.SqlServerCe
Public Class printque
    ''' <summary>
    ''' pointA and pointB hold the cursor's offset from the form's top-left corner. Mouse down
    ''' records them, and mouse move uses them so the form keeps the same grip point while it is
    ''' dragged.
    ''' </summary>
    Dim pointA As Integer
    Dim pointB As Integer
    ''' <summary>
    ''' Selects what Button1 does next: 0 means tick every row, and 1 means untick every row.
    ''' </summary>
    Dim sel As Integer = 0

    ''' <summary>
    ''' ORs the drop-shadow flag into the window class style, so the form is created with a shadow.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            Const CS_DropSHADOW As Integer = &H20000
            cp.ClassStyle = cp.ClassStyle Or CS_DropSHADOW
            Return cp
        End Get
    End Property

    Private Sub printque_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Column 0 holds the tick box, so it must be editable for the user to choose rows to print
        ' or delete.
        DataGridView1.Columns(0).ReadOnly = False
        Dim allRooms As New DataSet()

        Dim conn As New Data.SqlServerCe.SqlCeConnection


        Dim connstr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim sqlstr As String = "SELECT * FROM printq"

        conn.ConnectionString = connstr

        conn.Open()

        Dim adp As New Data.SqlServerCe.SqlCeDataAdapter(sqlstr, conn)
        adp.Fill(allRooms, "printQ")

        ' Binding the freshly filled table replaces any earlier binding, so a reload after
        ' deletions shows only the rows still in printq.
        DataGridView1.DataSource = allRooms.Tables("printQ")

        DataGridView1.DataSource = allRooms.Tables("printQ")
        DataGridView1.Refresh()

        conn.Close()

    End Sub

    Private Sub closeL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeL.Click
        Me.Close()
    End Sub

    Private Sub generateBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles generateBTN.Click
        printing_q()
    End Sub
    Private Sub printing_q()
        Dim MyPrintingObj = New PCPrint   'Initialise object
        ' s is 0 until the print dialog has been accepted and 1 after that, so the dialog is
        ' skipped from then on.
        Dim s As Integer = 0
        ' The page is landscape with zero margins, which leaves the layout to the positions that
        ' PCPrint works with.
        MyPrintingObj.DefaultPageSettings.Landscape = True   'Sets Landscape
        MyPrintingObj.DefaultPageSettings.Margins.Left = 0          'Set the left padding
        MyPrintingObj.DefaultPageSettings.Margins.Right = 0            'Set the right padding
        MyPrintingObj.DefaultPageSettings.Margins.Top = 0
        MyPrintingObj.DefaultPageSettings.Margins.Bottom = 0

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Dim connstr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
                Dim sqlstr As String = "SELECT styleProfile FROM bankche WHERE cheBook = @cheBook"

                Dim Sqlconn As New Data.SqlServerCe.SqlCeConnection
                Sqlconn.ConnectionString = connstr

                Dim sqlcmd As New SqlCeCommand(sqlstr, Sqlconn)
                ' Cell 1 holds the cheque book, which is used to look up that book's style profile
                ' in bankche.
                sqlcmd.Parameters.AddWithValue("@cheBook", DataGridView1.Rows(i).Cells(1).Value.ToString)
                Sqlconn.Open()
                Dim keepalllines As SqlCeDataReader = sqlcmd.ExecuteReader

                Try
                    If keepalllines.Read Then
                        ' The profile must be written to My.Settings before the next lines read
                        ' the paper size and font. If no matching profile row exists, the settings
                        ' keep their previous values and the cheque prints with the last layout
                        ' loaded.
                        Setprintprofile(keepalllines(0).ToString)

                        ' PaperSize takes width then height in hundredths of an inch, so CsizeY
                        ' supplies the width and CsizeX the height.
                        MyPrintingObj.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("cheque", My.Settings.CsizeY, My.Settings.CsizeX)
                        MyPrintingObj.PrinterFont = My.Settings.font
                        ' Cells 7 to 10 give the four pieces of text that PCPrint places on the
                        ' cheque.
                        MyPrintingObj.TextToPrint = DataGridView1.Rows(i).Cells(7).Value.ToString
                        MyPrintingObj.TextToPrint2 = DataGridView1.Rows(i).Cells(8).Value.ToString
                        MyPrintingObj.TextToPrint3 = DataGridView1.Rows(i).Cells(9).Value.ToString
                        MyPrintingObj.TextToPrint4 = DataGridView1.Rows(i).Cells(10).Value.ToString

                        PrintDialog1.Document = MyPrintingObj      'Set the dialog object

                        ' For example, if the user cancels on the first ticked row, s stays 0 and
                        ' nothing prints for that row. The dialog then appears again for the next
                        ' row, and once it is accepted every remaining row prints without asking.
                        If s = 0 Then
                            If PrintDialog1.ShowDialog() = DialogResult.OK Then      'Show the dialog
                                s = 1
                            End If
                        End If

                        ' Cell 2 is the cheque number. The prompt appears before every cheque so
                        ' the matching sheet can be loaded, even when printing is skipped.
                        MsgBox("Please insert Cheque paper No. " & DataGridView1.Rows(i).Cells(2).Value.ToString) 'Show the message

                        If s = 1 Then
                            MyPrintingObj.PrinterSettings = PrintDialog1.PrinterSettings  'Set the settings of the dialog
                            MyPrintingObj.Print()                               'Begin printing
                        End If

                    End If
                Finally
                    ' The reader and the connection are closed even if the profile load or the
                    ' print throws, so the next row can open the database again.
                    keepalllines.Close()
                    Sqlconn.Close()
                End Try

            End If
        Next

    End Sub

    ''' <summary>
    ''' Fields are read by column position, so the order of columns in settingprofile matters;
    ''' columns 0 and 15 are not read. The mapping also shifts: area3 goes to areaX, area4 to
    ''' area3X, area5 to area4X, and h to area1L.
    ''' </summary>
    Private Sub Setprintprofile(ByRef profile)
        Dim h As Integer
        Dim topright As Integer
        Dim botleft As Integer
        Dim toptil As Integer
        Dim botright As Integer
        Dim area2x As Integer
        Dim area2y As Integer
        Dim area3x As Integer
        Dim area3y As Integer
        Dim area4x As Integer
        Dim area4y As Integer
        Dim area5x As Integer
        Dim area5y As Integer
        Dim area3l As Integer
        Dim line As Integer
        Dim CsizeX As Integer
        Dim CsizeY As Integer
        Dim profileName As String
        Dim font As String
        Dim dateFormat As String
        Dim nlineX As Integer
        Dim nlineY As Integer
        Dim nlineL As Integer

        Dim bearX As Integer
        Dim bearY As Integer
        Dim acpayeeX As Integer
        Dim acpayeeY As Integer

        Dim connstr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim Sqlconn As New Data.SqlServerCe.SqlCeConnection
        Sqlconn.ConnectionString = connstr
        Dim ccmd As String

        ccmd = "SELECT * FROM settingprofile WHERE profileName = @profileName"
        Sqlconn.Open()
        Dim cmd As New SqlCeCommand(ccmd, Sqlconn)
        cmd.Parameters.AddWithValue("@profileName", profile)
        Dim keepallLines As SqlCeDataReader = cmd.ExecuteReader
        ' The result of Read is kept so the reader can be closed before deciding whether to apply
        ' the values.
        Dim found As Boolean = keepallLines.Read
        If found Then
            area3x = keepallLines(1)
            area3y = keepallLines(2)
            area2x = keepallLines(3)
            area2y = keepallLines(4)
            area4x = keepallLines(5)
            area4y = keepallLines(6)
            area5x = keepallLines(7)
            area5y = keepallLines(8)
            CsizeX = keepallLines(9)
            CsizeY = keepallLines(10)
            h = keepallLines(11)
            area3l = keepallLines(12)
            font = keepallLines(13).ToString
            dateFormat = keepallLines(14).ToString

            line = keepallLines(16)
            nlineX = keepallLines(17)
            nlineY = keepallLines(18)
            nlineL = keepallLines(19)
            bearX = keepallLines(20)
            bearY = keepallLines(21)
            acpayeeX = keepallLines(22)
            acpayeeY = keepallLines(23)
        End If
        Sqlconn.Close()
        keepallLines.Close()
        ' When no profile matches, nothing is saved, which leaves the earlier layout in place.
        If Not found Then Exit Sub

        ' Only reached when a profile row matched, so the saved values come from that row.
        My.Settings.line = line
        My.Settings.nlineL = nlineL
        My.Settings.nlineX = nlineX
        My.Settings.nlineY = nlineY
        ' The stored text is parsed back into a Font by stringToFont, which raises an error if the
        ' text is not in a form the converter accepts.
        My.Settings.font = stringToFont(font)
        My.Settings.dateformat = dateFormat
        My.Settings.CsizeX = CsizeX
        My.Settings.CsizeY = CsizeY
        My.Settings.areaX = area3x
        My.Settings.areaY = area3y
        My.Settings.area2X = area2x
        My.Settings.area2Y = area2y
        My.Settings.area3X = area4x
        My.Settings.area3Y = area4y
        My.Settings.area4X = area5x
        My.Settings.area4Y = area5y
        My.Settings.area1L = h
        My.Settings.area3L = area3l
        My.Settings.profile = profile
        My.Settings.acpayeeX = acpayeeX
        My.Settings.acpayeeY = acpayeeY
        My.Settings.bearX = bearX
        My.Settings.bearY = bearY

        ' Saving persists the layout, so it outlasts the form and is available to other code that
        ' reads My.Settings.
        My.Settings.Save()


    End Sub

    ''' <summary>
    ''' Uses the type converter registered for Font, which turns text such as "Arial, 12pt" into a
    ''' Font object.
    ''' </summary>
    Private Function stringToFont(ByVal str As String) As System.Drawing.Font
        Dim f As System.Drawing.Font
        Dim converter As System.ComponentModel.TypeConverter
        converter = System.ComponentModel.TypeDescriptor.GetConverter(GetType(System.Drawing.Font))
        f = DirectCast(converter.ConvertFromString(str), System.Drawing.Font)
        converter = Nothing
        Return f
    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Each click flips every tick box in the grid, then flips sel so the next click does the
        ' opposite.
        If sel = 1 Then

            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(0).Value = False
            Next
            sel = 0
        ElseIf sel = 0 Then
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(i).Cells(0).Value = True
            Next
            sel = 1
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim connstr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim conn As New Data.SqlServerCe.SqlCeConnection
        conn.ConnectionString = connstr
        conn.Open()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                ' A single open connection serves all the deletes in the loop.
                Dim sqlstr As String = "DELETE FROM printq WHERE cheNo= @cheNo AND chebook = @cheBook"

                Dim sqlcmd As New SqlCeCommand(sqlstr, conn)
                ' The delete matches on cheque number and cheque book, so another book's queued
                ' row with the same number stays.
                sqlcmd.Parameters.AddWithValue("@cheNo", DataGridView1.Rows(i).Cells(2).Value.ToString)
                sqlcmd.Parameters.AddWithValue("@cheBook", DataGridView1.Rows(i).Cells(1).Value.ToString)
                sqlcmd.ExecuteNonQuery()
            End If
        Next

        ' The grid is reloaded after all the deletes, so deleted rows disappear and every
        ' remaining tick box is cleared because the rows are rebuilt.
        Call printque_Load(Me, EventArgs.Empty)
        conn.Close()
    End Sub

    ''' <summary>
    ''' With the left button held, a SizeWE cursor makes the drag set the width to the mouse X minus
    ''' the form's left edge. Any other cursor moves the form by the offset recorded on mouse down.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            If Me.Cursor = Cursors.SizeWE Then
                Me.Width = Control.MousePosition.X - Me.Location.X
            Else
                Me.Location = New Point(Control.MousePosition.X - pointA, Control.MousePosition.Y - pointB)
            End If
        End If
    End Sub

    Private Sub toppanel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub helpL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpL.Click
        how.Show()
    End Sub
End Class
