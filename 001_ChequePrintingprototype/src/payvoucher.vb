Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlServerCe
Imports System.ComponentModel
''' <summary>
''' Form for building a payment voucher for one cheque. Most state lives in the fields below, and
''' reportViewer_view reads it both to render the report and, when flag is 1, to save the voucher.
''' </summary>
Public Class payvoucher
    ''' <summary>
    ''' Set to 1 only by the save button. It makes the next reportViewer_view call write to the
    ''' database, after which that call resets it to 0.
    ''' </summary>
    Dim flag As Integer = 0
    ''' <summary>
    ''' True once the current cheque already has a saved voucher (pvrecord row). It chooses between
    ''' the insert and update paths and which report branch runs.
    ''' </summary>
    Private c As Boolean = False
    ''' <summary>
    ''' Voucher id to use for a new voucher: MAX(pvID)+1 from retrievePVID, or the id of the row
    ''' picked from the list.
    ''' </summary>
    Private paymentVID As String
    ''' <summary>
    ''' Amount not yet covered by itemised rows. It starts at the whole cheque amount and is
    ''' recomputed as cheque amount minus itemised rows by balance_caculate.
    ''' </summary>
    Dim nondeclare As Double = mainmenu.pvpassAmount
    Dim balancetotal As Double
    ''' <summary>
    ''' Scratch accumulator for balance_caculate, reset to 0 at the end of every call so sums never
    ''' carry over.
    ''' </summary>
    Dim declared As Double = 0
    Private printedID As String
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, captured on mouse down over the top
    ''' panel so dragging keeps the grab point fixed.
    ''' </summary>
    Private pointA As Integer
    Private pointB As Integer
    ''' <summary>
    ''' Bounds saved before the form is stretched to the working area, used to restore it on the
    ''' next toggle.
    ''' </summary>
    Private minimizelocation As Point
    Private minimizesize As Size
    ''' <summary>
    ''' 0 while the voucher has never been saved from this form; 1 when a save should update an
    ''' existing voucher rather than insert one.
    ''' </summary>
    Dim edit = 0
    Dim selected As Integer
    ''' <summary>
    ''' Sum of the itemised rows only, excluding the balancing "Unspecific amount" row.
    ''' Button1_Click uses it to cap new entries.
    ''' </summary>
    Dim specificDeclare As Double

  
    ''' <summary>
    ''' WithEvents keeps TextForm_Paint attached even when help_function replaces this field with a
    ''' new Form instance.
    ''' </summary>
    Private WithEvents TextForm As New Form

    ''' <summary>
    ''' Adds one extra window class style bit to whatever the base form supplies. Or-ing keeps the
    ''' existing bits.
    ''' </summary>
    Protected Overloads Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or 131072
            Return cp
        End Get
    End Property
    ''' <summary>
    ''' Creates a fresh borderless, maximized overlay owned by this form. Anything painted DimGray
    ''' is see-through, so only the drawn help text shows. It starts fully transparent, and the
    ''' caller raises the opacity.
    ''' </summary>
    Private Sub help_function()
        TextForm = New Form
        With TextForm
            .BackColor = Color.DimGray
            .TransparencyKey = Color.DimGray
            .FormBorderStyle = Windows.Forms.FormBorderStyle.None
            .ShowInTaskbar = False
            .WindowState = FormWindowState.Maximized
            .Opacity = 0
            .Show(Me)
        End With
    End Sub
    ''' <summary>
    ''' Load order matters: retrievePVID must run before pvrecordValidate, because a new voucher
    ''' takes its id from paymentVID. The cheque fields must be filled before pvrecordValidate looks
    ''' up the cheque number.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SplitContainer1.Panel1Collapsed = True
        SplitContainer2.Panel1Collapsed = True
        retrievePVID()
        showpvlist()
        cheNoText.Text = mainmenu.pvpassNo
        chePayeeText.Text = mainmenu.pvpassPayee
        chedateText.Text = mainmenu.pvpassDate
        cheAmntText.Text = mainmenu.pvpassAmount.ToString
        pvrecordValidate()
        ' The cheque amount text must parse as a number here, or Load throws.
        balancetotal = Double.Parse(cheAmntText.Text)

        ' Adds the balancing row for the full unassigned amount when the checkbox is on.
        undeclare_auto_fill()
        ReportViewer1.RefreshReport()
        If c = False Then
            created_label.Text = "NEW"
            cdateTxt.Hide()
        Else
            created_label.Show()
            cdateTxt.Show()

        End If
    End Sub

    ''' <summary>
    ''' Keeps at most one "Unspecific amount" row in the item grid. When the checkbox is on and some
    ''' amount is unassigned, any old row is removed and a new one is appended with the current
    ''' nondeclare. Otherwise the row is removed.
    ''' </summary>
    Private Sub undeclare_auto_fill()
        Dim i As Integer
        Dim y As Integer
        If nondeclare > 0 And nonDeclarechkbox.Checked Then
            If DataGridView1.RowCount > 0 Then
                ' Only the first matching row is removed. That is enough because this method is
                ' the only one here that adds such rows, and it removes the old one first.
                For y = 0 To DataGridView1.Rows.Count - 1
                    If DataGridView1.Item(1, y).Value.ToString = "Unspecific amount" Then
                        DataGridView1.Rows.RemoveAt(y)
                        Exit For

                    End If
                Next
            End If
            ' Example: cheque 1000 with 300 itemised gives nondeclare 700, so the row added is N/A
            ' / Unspecific amount / 700.00.
            DataGridView1.Rows.Add("N/A", "Unspecific amount", nondeclare.ToString("N2"))
        Else
            For i = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Item(1, i).Value.ToString = "Unspecific amount" Then
                    DataGridView1.Rows.RemoveAt(i)
                    Exit For

                End If
            Next

        End If

    End Sub
    ''' <summary>
    ''' Sums column 2 of every non-balancing row into both declared and specificDeclare, then sets
    ''' nondeclare to the cheque amount minus that sum. Example: items 200.00 and 150.50 on a 1000
    ''' cheque give specificDeclare 350.5 and nondeclare 649.5.
    ''' </summary>
    Private Sub balance_caculate()
        Dim i As Integer
        specificDeclare = 0
        For i = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Item(1, i).Value.ToString = "Unspecific amount" Then
            Else
                declared = CDbl(declared + DataGridView1.Item(2, i).Value)
                specificDeclare = CDbl(specificDeclare + DataGridView1.Item(2, i).Value)
            End If
        Next
        balancetotal = Double.Parse(cheAmntText.Text)
        nondeclare = balancetotal - declared
        ' Clearing declared here means the next call starts from zero instead of double counting.
        declared = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rejects an item that would push the itemised total past the cheque amount. With a 500
        ' cheque and 400 already itemised, entering 150 gives 550 and is refused. specificDeclare
        ' must be current, which balance_caculate keeps true after every grid change.
        If specificDeclare + Double.Parse(amntText.Text) > mainmenu.pvpassAmount Then
            MsgBox("Incorrect amount, Total declare amount more than cheque amount")
        Else
            DataGridView1.Rows.Add(invoNotxt.Text, itemText.Text, Format(amntText.Text, "standard"))
            ' Recompute first so undeclare_auto_fill writes the new remainder, not the old one.
            balance_caculate()
            undeclare_auto_fill()
            invoNotxt.Clear()
            itemText.Clear()
            ' Reset to zero so the next entry starts from a parsable amount for the check above.
            amntText.Text = "0.00"
        End If
       
    End Sub

    ''' <summary>
    ''' Builds the two report data tables and parameters, optionally saves, then renders. show is
    ''' "update" to render from the grid, "show" to reload a saved voucher into both grid and
    ''' report, and "" to reload into the report only.
    ''' </summary>
    Private Sub reportViewer_view(ByRef show As String)
        Dim rptDS As ReportDataSource = New ReportDataSource() 'Creating the Data Source for the edited report
        Dim dt As DataTable
        Dim i As Integer

        Dim detailDt As DataTable
        Dim detailDs As DataSet
        Dim dtDetail As DataSet
        ' Header table: one row with cheque number, payee, amount and date. It is named
        ' "pvdataset" to match the report's data source.
        dt = New DataTable("pvdataset")
        detailDt = New DataTable("pvdt")
        Dim reportParem As New List(Of ReportParameter)
        Dim vdate As String
        dtDetail = New DataSet("pvdt")
        detailDs = New DataSet("pvdataset")
        detailDs.Tables.Add(dt)
        dtDetail.Tables.Add(detailDt)
        ' Detail columns are positional. d(4) is the invoice number, d(1) the description, d(2)
        ' the amount, d(0) the voucher id and d(3) the remaining column read from the database.
        detailDt.Columns.Add("pvID")
        detailDt.Columns.Add("desc")
        detailDt.Columns.Add("singleAmnt")
        detailDt.Columns.Add("descID")
        detailDt.Columns.Add("invo")
        Dim d(4) As Object


        ' Unsaved voucher: parameters come from the text boxes and details from the grid,
        ' including the balancing row.
        If c = False Then
            reportParem.Add(New ReportParameter("Title", Me.titleTxt.Text))
            reportParem.Add(New ReportParameter("note", Me.noteTxt.Text))
            reportParem.Add(New ReportParameter("voucherNo", Me.voucherID.Text))
            vdate = Format(DateTimePicker1.Value, "dd/MM/yyyy").ToString
            reportParem.Add(New ReportParameter("vdate", vdate))
            For i = 0 To DataGridView1.Rows.Count - 1
                d(4) = DataGridView1.Item(0, i).Value
                d(1) = DataGridView1.Item(1, i).Value
                d(2) = DataGridView1.Item(2, i).Value
                detailDt.Rows.Add(d)
            Next
        ElseIf c = True And show = "update" Then
            reportParem.Add(New ReportParameter("Title", Me.titleTxt.Text))
            reportParem.Add(New ReportParameter("note", Me.noteTxt.Text))
            reportParem.Add(New ReportParameter("voucherNo", Me.voucherID.Text))
            vdate = Format(DateTimePicker1.Value, "dd/MM/yyyy")
            reportParem.Add(New ReportParameter("vdate", vdate))



            For i = 0 To DataGridView1.Rows.Count - 1
                d(4) = DataGridView1.Item(0, i).Value
                d(1) = DataGridView1.Item(1, i).Value
                d(2) = DataGridView1.Item(2, i).Value
                detailDt.Rows.Add(d)
            Next
        Else
            reportParem.Add(New ReportParameter("voucherNo", Me.voucherID.Text))

            Dim reader As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim strsql1, header As String
            Dim valueset As New DataSet
            Dim dataadapt As SqlCeDataAdapter
            Dim conn As New SqlCeConnection
            Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
            strsql1 = "SELECT * FROM pvdt WHERE pvID=@pvID"
            conn.ConnectionString = constr
            conn.Open()
            cmd = New SqlCeCommand(strsql1, conn)
            cmd.Parameters.AddWithValue("@pvID", Me.voucherID.Text)
            dataadapt = New SqlCeDataAdapter(cmd)
            dataadapt.Fill(valueset, "pvdt")
            ' The grid is cleared on every pass through this branch and refilled only when show is
            ' "show".
            DataGridView1.Rows.Clear()
            Dim a As Integer
            For a = 0 To valueset.Tables("pvdt").Rows.Count - 1
                d(0) = valueset.Tables("pvdt").Rows(a)(0).ToString

                d(1) = valueset.Tables("pvdt").Rows(a)(1).ToString
                d(2) = valueset.Tables("pvdt").Rows(a)(2).ToString
                d(3) = (valueset.Tables("pvdt").Rows(a)(3).ToString)
                d(4) = (valueset.Tables("pvdt").Rows(a)(4).ToString)
                detailDt.Rows.Add(d)
                If show = "show" Then
                    DataGridView1.Rows.Add(d(4).ToString, d(1).ToString, d(2).ToString)
                End If
            Next
            strsql1 = "SELECT * FROM pvnote where pvID=@pvID"
            cmd = New SqlCeCommand(strsql1, conn)
            cmd.Parameters.AddWithValue("@pvID", Me.voucherID.Text)
            reader = cmd.ExecuteReader

            ' If no pvnote row exists, the Title, note and vdate parameters are not added.
            If reader.Read = True Then

                titleTxt.Text = (reader(1)).ToString
                noteTxt.Text = (reader(2)).ToString
                vdate = (reader(3)).ToString
                ' Dates are stored as dd/MM/yyyy text, so the exact format must match or
                ' ParseExact throws.
                DateTimePicker1.Value = DateTime.ParseExact(vdate, "dd/MM/yyyy", Nothing)
                reportParem.Add(New ReportParameter("Title", Me.titleTxt.Text))
                reportParem.Add(New ReportParameter("note", Me.noteTxt.Text))
                vdate = Format(DateTimePicker1.Value, "dd/MM/yyyy")
                reportParem.Add(New ReportParameter("vdate", vdate))

            End If
            conn.Close()
        End If

        dt.Columns.Add("cheNo")
        dt.Columns.Add("payTo")
        dt.Columns.Add("amnt")
        dt.Columns.Add("date")
        Dim r(3) As Object
        r(0) = cheNoText.Text
        r(1) = chePayeeText.Text
        ' The cheque amount is reformatted with thousands separators and two decimals, e.g. 1234.5
        ' becomes 1,234.50.
        r(2) = Double.Parse(cheAmntText.Text).ToString("N2")
        r(3) = chedateText.Text
       
        dt.Rows.Add(r)
        ' Save path, entered only after the user confirms in Button3_Click.
        If flag = 1 Then

            Dim reader As SqlCeDataReader
            Dim cmd As SqlCeCommand
            Dim strsql As String
            Dim valueset As New DataSet
            Dim dataadapt As SqlCeDataAdapter
            Dim conn As New SqlCeConnection
            Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
            strsql = "SELECT * FROM pvrecord"
            conn.ConnectionString = constr
            conn.Open()
            dataadapt = New SqlCeDataAdapter(strsql, conn)
            dataadapt.Fill(valueset, "pvrecord")

            ' Column order of the pvrecord row: cheque number, voucher id, amount, creation date
            ' (dd/MM/yy), payee. pvrecordValidate reads index 1 and 3 back in that order.
            Dim a(4)

            a(0) = mainmenu.pvpassNo
            a(1) = voucherID.Text
            a(2) = mainmenu.pvpassAmount
            a(3) = Date.Today.ToString("dd/MM/yy")
            a(4) = chePayeeText.Text

            ' A pvrecord row is inserted only for a voucher never saved before. Edits leave the
            ' existing header row unchanged.
            If edit = 0 And c = False Then
                created_label.Text = "Created on :"
                created_label.Show()
                cdateTxt.Text = Date.Today.ToString("dd/MM/yy")
                cdateTxt.Show()
                valueset.Tables("pvrecord").Rows.Add(a)
                ' The command builder generates the INSERT that Update needs from the adapter's
                ' SELECT.
                Dim pvBuilder As SqlCeCommandBuilder = New SqlCeCommandBuilder(dataadapt)
                dataadapt.Update(valueset, "pvrecord")
            End If
            ' Existing detail rows for this voucher are removed so the rows written next replace
            ' them instead of adding duplicates. Errors from this delete are ignored.
            Try
                strsql = "DELETE FROM pvdt WHERE pvID=@pvID"
                cmd = New SqlCeCommand
                cmd = New SqlCeCommand(strsql, conn)
                cmd.Parameters.AddWithValue("@pvID", Me.voucherID.Text)
                cmd.ExecuteNonQuery()

            Catch ex As Exception
            End Try
          
            ' Loads the (now empty) detail set for this id, so the adapter has the table schema
            ' and a command to build inserts from.
            strsql = "SELECT * FROM pvdt WHERE pvID=@pvID"
            cmd = New SqlCeCommand(strsql, conn)
            cmd.Parameters.AddWithValue("@pvID", Me.voucherID.Text)
            dataadapt = New SqlCeDataAdapter(cmd)
            dataadapt.Fill(valueset, "pvdt")

            Dim h As Integer
            For h = 0 To DataGridView1.Rows.Count - 1
                ' b(3) is left empty. The other indexes follow the same layout as d above.
                Dim b(4)

                b(0) = voucherID.Text
                b(1) = DataGridView1.Item(1, h).Value
                b(2) = DataGridView1.Item(2, h).Value
                b(4) = DataGridView1.Item(0, h).Value
                valueset.Tables("pvdt").Rows.Add(b)
            Next
            Dim h2 As SqlCeCommandBuilder = New SqlCeCommandBuilder(dataadapt)
            dataadapt.Update(valueset, "pvdt")

            ' A first save inserts the note row and marks the voucher as saved. Later saves update
            ' the existing row.
            If edit = 0 And c = False Then
                vdate = Format(DateTimePicker1.Value, "dd/MM/yyyy")
                strsql = "INSERT INTO pvnote VALUES (@pvID, @title, @note, @vdate)"
                Dim cmd5 As SqlCeCommand
                cmd5 = New SqlCeCommand(strsql, conn)
                cmd5.Parameters.AddWithValue("@pvID", voucherID.Text)
                cmd5.Parameters.AddWithValue("@title", titleTxt.Text)
                cmd5.Parameters.AddWithValue("@note", noteTxt.Text)
                cmd5.Parameters.AddWithValue("@vdate", vdate)
                cmd5.ExecuteNonQuery()
                c = True
            Else
                ' CInt(True) is -1 and 1 And -1 is 1, so edit becomes 1 when c is True and 0
                ' otherwise.
                edit = 1 And CInt(c)
                strsql = "UPDATE pvnote SET noteT=@title, note=@note, vdate=@vdate WHERE pvID=@pvID"
                Dim cmd4 As SqlCeCommand
                cmd4 = New SqlCeCommand(strsql, conn)
                cmd4.Parameters.AddWithValue("@title", titleTxt.Text)
                cmd4.Parameters.AddWithValue("@note", noteTxt.Text)
                cmd4.Parameters.AddWithValue("@vdate", If(vdate, ""))
                cmd4.Parameters.AddWithValue("@pvID", voucherID.Text)
                cmd4.ExecuteNonQuery()

            End If
            conn.Close()
            ' Reset so that later renders only display and never write again.
            flag = 0

        End If

        ' Old sources must be cleared, or repeated renders would add duplicate data sources. The
        ' names "pvdt" and "pvdataset" must match those the report definition expects.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.ReportPath = "Report1.rdlc"
        'Add the first DataSet to the Report

        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("pvdt", dtDetail.Tables("pvdt")))
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("pvdataset", detailDs.Tables("pvdataset")))
        ReportViewer1.LocalReport.SetParameters(reportParem)
        ReportViewer1.DocumentMapCollapsed = True

        ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' Computes the next voucher id as the largest stored pvID plus one, starting at 1000 for an
    ''' empty table. Example: a maximum of 1004 gives 1005.
    ''' </summary>
    Private Sub retrievePVID()
        Dim conn As New SqlCeConnection
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim strsql As String = "SELECT MAX(pvID) FROM pvrecord"
        conn.ConnectionString = constr
        conn.Open()
        Dim cmd As SqlCeCommand = New SqlCeCommand(strsql, conn)
        Dim dr As SqlCeDataReader = cmd.ExecuteReader
        dr.Read()

        If dr.IsDBNull(0) Then
            paymentVID = "1000"
        Else
            Dim myInt As Integer = Integer.Parse(CStr(dr(0))) + 1
            paymentVID = myInt.ToString
        End If
        dr.Close()
        conn.Close()
    End Sub
    ''' <summary>
    ''' Decides whether the cheque in cheNoText already has a voucher. That decision sets c, the
    ''' voucher id and the void label, then renders the report through the matching path.
    ''' </summary>
    Private Sub pvrecordValidate()
        Dim conn As New SqlCeConnection
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim selectSql As String = "SELECT * FROM pvrecord WHERE cheNo = @cheNo"
        conn.ConnectionString = constr
        conn.Open()
        Dim cmd As SqlCeCommand = New SqlCeCommand(selectSql, conn)
        cmd.Parameters.AddWithValue("@cheNo", cheNoText.Text)
        Dim dr As SqlCeDataReader
        dr = cmd.ExecuteReader

        ' No saved voucher: saving is allowed, the input panel is enabled, and the new id from
        ' retrievePVID is shown.
        If dr.Read = False Then

            Button3.Enabled = True
            c = False
            Panel4.Enabled = True
            voucherID.Text = paymentVID
            selectSql = "SELECT void FROM history_record WHERE cheNo = @cheNo"
            cmd = New SqlCeCommand(selectSql, conn)
            cmd.Parameters.AddWithValue("@cheNo", cheNoText.Text)
            dr = cmd.ExecuteReader

            ' The void label is shown only when history_record marks the cheque with 1. If no
            ' history row is found, the label keeps its previous state.
            If dr.Read() Then
                If dr(0) = 1 Then
                    voidL.Show()
                Else
                    voidL.Hide()
                End If
            End If
            reportViewer_view("")

        Else
            '*************retr pvid here*************

            selectSql = "SELECT void FROM history_record WHERE cheNo = @cheNo"
            ' Index 1 is the voucher id and index 3 the creation date, following the column order
            ' used when the record is saved.
            printedID = dr(1)
            voucherID.Text = printedID
            cdateTxt.Text = dr(3)
            dr.Close()

            cmd = New SqlCeCommand(selectSql, conn)
            cmd.Parameters.AddWithValue("@cheNo", cheNoText.Text)
            dr = cmd.ExecuteReader
            If dr.Read() Then
                If dr(0) = 1 Then
                    voidL.Show()
                Else
                    voidL.Hide()
                End If

            End If
            c = True
            ' "show" reloads the saved details into the grid as well as the report.
            reportViewer_view("show")
        End If

        dr.Close()
        conn.Close()

    End Sub
    ''' <summary>
    ''' Refreshes the balancing row, then previews the grid in the report without saving.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        undeclare_auto_fill()
        reportViewer_view("update")

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' After confirmation, the first call saves (flag is 1). The second renders the saved voucher
    ''' with its details reloaded into the grid. The list is then refreshed so a new voucher
    ''' appears.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim message As MsgBoxResult = MsgBox("Are you sure want save ?", MsgBoxStyle.YesNo, "Payment Voucher")
        If message = MsgBoxResult.Yes Then
            ' An already saved voucher is updated rather than inserted.
            If c = True Then
                edit = 1
            End If
            flag = 1
            reportViewer_view("")
            reportViewer_view("show")
            showpvlist()
        End If
        

    End Sub

    Private Sub chePayeeText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chePayeeText.TextChanged

    End Sub


    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' The balancing row cannot be removed by hand because undeclare_auto_fill manages it. Any
    ''' other removal is followed by recomputing the remainder and rebuilding that row.
    ''' </summary>
    Private Sub rmvItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rmvItem.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub

        If DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value = "Unspecific amount" Then
            MsgBox("Unable To delete this item.")
        Else
            DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index)
            balance_caculate()

            undeclare_auto_fill()
        End If

    End Sub
    ''' <summary>
    ''' Turning the checkbox off removes the balancing row. Turning it on adds it with the
    ''' recomputed remainder.
    ''' </summary>
    Private Sub nonDeclarechkbox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nonDeclarechkbox.CheckedChanged
        balance_caculate()
        undeclare_auto_fill()
    End Sub

    ''' <summary>
    ''' While the left button is held over the top panel, the form either widens to the cursor (when
    ''' the cursor is the horizontal resize shape) or moves. Example: grabbed at offset (30,10),
    ''' moving the cursor to (230,210) places the form at (200,200).
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then
            If Me.Cursor = Cursors.SizeWE Then
                Me.Width = Control.MousePosition.X - Me.Location.X
            Else
                Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
            End If
        End If
    End Sub

    Private Sub toppanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        pointA = Control.MousePosition.X - Me.Location.X
        pointB = Control.MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' A 12-pixel band along the right and bottom edges picks the resize cursor. The corner is
    ''' checked first so it wins over either single edge.
    ''' </summary>
    Private Sub reportsum_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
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
    Private Sub reportsum_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Resizes according to the cursor shape chosen on hover, so that the dragged edge follows the
    ''' mouse.
    ''' </summary>
    Private Sub reportsum_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then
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

    Private Sub closeL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles closeL.MouseClick

        Me.Close()
    End Sub

    Private Sub minL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles minL.MouseClick
        Me.WindowState = FormWindowState.Minimized
    End Sub


    ''' <summary>
    ''' Toggles between filling the primary screen's working area at (0,0) and the bounds saved
    ''' before. A form whose size equals the working area counts as enlarged.
    ''' </summary>
    Private Sub maxL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxL.Click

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
    ''' Double-clicking the top panel performs the same toggle as maxL_Click.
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
    ''' Any previous overlay is disposed and a new one is built and made almost opaque. Timer1 then
    ''' fades it out.
    ''' </summary>
    Private Sub helpL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpL.Click
        TextForm.Dispose()
        help_function()
        TextForm.Opacity = 0.99
        Timer1.Start()
    End Sub

    Private Sub TextForm_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TextForm.Paint
        Dim fontbrush As Brush = Brushes.OrangeRed
        ' Each hint is drawn 20 pixels right of and 20 pixels above the control it points to. The
        ' position is converted to screen coordinates because the overlay is maximized.
        e.Graphics.DrawString("▼Step 1. Fill up your invoice number and item details.", New Font("Arial", 14), fontbrush, Me.invoNotxt.PointToScreen(New Point(20, -20)))
        e.Graphics.DrawString("▼Step 2. Add into list.", New Font("Arial", 14), fontbrush, Me.Button1.PointToScreen(New Point(20, -20)))
        e.Graphics.DrawString("▼Step 3. Add into Report.", New Font("Arial", 14), fontbrush, Me.Button2.PointToScreen(New Point(20, -20)))
        e.Graphics.DrawString("▼Step 4. Save and print your payment voucher.", New Font("Arial", 14), fontbrush, Me.Button3.PointToScreen(New Point(20, -20)))
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick lowers opacity by 0.007, so fading from 0.99 takes roughly 140 ticks. The
        ' overlay is disposed and the timer stopped once opacity reaches 0.
        TextForm.Opacity -= 0.007
        If TextForm.Opacity = 0 Then
            TextForm.Dispose()
            Timer1.Stop()
        End If
    End Sub

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub

    ''' <summary>
    ''' The arrow in the caption shows the list's state: ▼ when expanded, ▲ when collapsed.
    ''' </summary>
    Private Sub showList_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles showList.Click
        If SplitContainer1.Panel1Collapsed = False Then
            showList.Text = "▲ Voucher list"
            SplitContainer1.Panel1Collapsed = True
        Else
            SplitContainer1.Panel1Collapsed = False
            showList.Text = "▼ Voucher list"
        End If
    End Sub

    Private Sub showList_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles showList.MouseHover
        showList.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold)
    End Sub

    Private Sub showList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles showList.MouseLeave
        showList.Font = New Font("Microsoft Sans Serif", 8.25)
    End Sub

    Private Sub toppanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles toppanel.Paint

    End Sub
    ''' <summary>
    ''' Binds every pvrecord row to the list grid. The view button is enabled only when at least one
    ''' row exists.
    ''' </summary>
    Private Sub showpvlist()
        Dim set1 As New DataSet
        Dim conn As New SqlCeConnection
        Dim adpt As SqlCeDataAdapter
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim strsql As String = "SELECT * FROM pvrecord"
        conn.ConnectionString = constr
        conn.Open()
        adpt = New SqlCeDataAdapter(strsql, conn)
        adpt.Fill(set1, "list")
        pv_list_dg.DataSource = set1.Tables("list")
        pv_list_dg.Refresh()
        conn.Close()
        If pv_list_dg.Rows.Count < 1 Then
            shwbtn.Enabled = False
        Else
            shwbtn.Enabled = True
        End If

    End Sub

    Private Sub shwbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shwbtn.Click
        view_from_list()
    End Sub

    ''' <summary>
    ''' Loads the list's current row into the cheque fields and lets pvrecordValidate decide new
    ''' versus saved. The grid is then cleared and the saved details reloaded. A white pin closes
    ''' the list after picking; light blue keeps it open.
    ''' </summary>
    Private Sub view_from_list()
        If pin.ForeColor = Color.White Then
            SplitContainer1.Panel1Collapsed = True
        End If

        ' Requires a current row. The right-click handler sets one before the context menu offers
        ' this action.
        Dim i As Integer = pv_list_dg.CurrentRow.Index
        Dim z, pvID, cheNo, payto, totalamnt As String
        pvID = pv_list_dg(0, i).Value
        cheNo = pv_list_dg(1, i).Value
        payto = pv_list_dg(2, i).Value
        totalamnt = pv_list_dg(3, i).Value
        z = pv_list_dg(4, i).Value
        paymentVID = pvID
        cheNoText.Text = cheNo
        chedateText.Text = z
        cheAmntText.Text = totalamnt
        chePayeeText.Text = payto
        pvrecordValidate()
        printedID = pvID

        ' Clearing before the "show" render stops reloaded rows from being appended to what was
        ' already shown.
        DataGridView1.Rows.Clear()
        reportViewer_view("show")
        ReportViewer1.RefreshReport()
        If c = False Then
            created_label.Text = "NEW"
            cdateTxt.Hide()
        Else
            created_label.Text = "Created on :"
            created_label.Show()
            cdateTxt.Show()

        End If
    End Sub

    ''' <summary>
    ''' The pin's colour itself stores whether the list stays open.
    ''' </summary>
    Private Sub pin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pin.Click
        If pin.ForeColor = Color.White Then
            pin.ForeColor = Color.LightBlue
        Else
            pin.ForeColor = Color.White
        End If
    End Sub

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
    End Sub

   
    ''' <summary>
    ''' A right-click on a data row (not the header at index -1) makes that row current. This lets
    ''' the context menu's view and delete actions act on the clicked row.
    ''' </summary>
    Private Sub pv_list_dg_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles pv_list_dg.CellMouseDown
        If e.Button = MouseButtons.Right And e.RowIndex >= 0 Then
            selected = e.RowIndex
            pv_list_dg.Rows(e.RowIndex).Selected = True
            pv_list_dg.CurrentCell = pv_list_dg.Rows(e.RowIndex).Cells(0)
            ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
        End If
    End Sub

    Private Sub view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles view.Click
        view_from_list()
    End Sub

    Private Sub delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete.Click
        Dim message As MsgBoxResult = MsgBox("Are you sure want to delete this? ", MsgBoxStyle.YesNo)
        If message = MsgBoxResult.Yes Then
            delete_pv()
            showpvlist()
        End If

    End Sub
    ''' <summary>
    ''' Deletes the detail rows, header record and note for the current list row's voucher id in
    ''' that order. The caller refreshes the list afterwards.
    ''' </summary>
    Private Sub delete_pv()

        Dim i As Integer = pv_list_dg.CurrentRow.Index
        Dim deletepvID As String
        deletepvID = pv_list_dg(0, i).Value
        Dim strsql As String

        Dim conn As New SqlCeConnection
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        strsql = "DELETE FROM pvdt WHERE pvID=@pvID"
        conn.ConnectionString = constr
        conn.Open()
        Dim cmd3 As SqlCeCommand
        cmd3 = New SqlCeCommand(strsql, conn)
        cmd3.Parameters.AddWithValue("@pvID", deletepvID)
        cmd3.ExecuteNonQuery()
        strsql = "DELETE FROM pvrecord WHERE pvID=@pvID"
        cmd3 = New SqlCeCommand(strsql, conn)
        cmd3.Parameters.AddWithValue("@pvID", deletepvID)
        cmd3.ExecuteNonQuery()
        strsql = "DELETE FROM pvnote WHERE pvID=@pvID"
        cmd3 = New SqlCeCommand(strsql, conn)
        cmd3.Parameters.AddWithValue("@pvID", deletepvID)
        cmd3.ExecuteNonQuery()
        conn.Close()
    End Sub

    ''' <summary>
    ''' Shows or hides the title and note editing panel.
    ''' </summary>
    Private Sub titleNnote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles titleNnote.Click
        If SplitContainer2.Panel1Collapsed = False Then
            SplitContainer2.Panel1Collapsed = True
        Else
            SplitContainer2.Panel1Collapsed = False
        End If
    End Sub
End Class
