' Builds a filtered cheque-history report in a borderless form that moves and resizes itself. On
' load, two combo boxes are filled from the local SQL Server Compact file with cheque books and
' distinct payees, and each list starts with an "All" entry. Generating the report builds a SELECT
' from the account, payee, date-range and void options, binds the matching parameters, fills a
' DataSet and passes it, with header parameters, to a local ReportViewer report. The other
' handlers let the toppanel and the form edges drag, resize, minimize, maximize and close the
' window, sharing the grip offset and the saved size and location fields.
Imports System.Data.SqlServerCe
Public Class reportsum
    ''' <summary>
    ''' Offset of the mouse from the form's top-left corner, captured on toppanel mouse-down, so
    ''' dragging keeps the same grip point under the cursor.
    ''' </summary>
    Private pointA, pointB As Integer
    Private resizeform As Boolean = False
    ''' <summary>
    ''' Location and size saved before maximizing and restored by the next maxL click.
    ''' </summary>
    Private minimizelocation As Point
    Private minimizesize As Size

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Or keeps the base class style bits and adds one more before the window class is
            ' created.
            cp.ClassStyle = cp.ClassStyle Or 131072
            Return cp
        End Get
    End Property
    Private Sub summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        initiatelize_combobox()
        ' Defaults the date filter to the created-date option, so report_define uses the c_date
        ' column.
        createdD.Checked = True
    End Sub
    Private Sub initiatelize_combobox()
        Dim myds As New DataSet
        Dim mycon As New SqlServerCe.SqlCeConnection
        Dim myda As SqlServerCe.SqlCeDataAdapter
        Dim myrow As DataRow
        Dim InputStr = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim str As String
        str = "SELECT cheBook FROM bankche"
        mycon.ConnectionString = InputStr
        mycon.Open()
        myda = New SqlCeDataAdapter(str, mycon)
        myda.Fill(myds, "bankche")
        ' A blank row is inserted at index 0 and its first column is set to "All". report_define
        ' and report_bydate read that exact text as "no account filter", so the strings must
        ' match.
        myrow = myds.Tables("bankche").NewRow
        myds.Tables("bankche").Rows.InsertAt(myrow, 0)
        myds.Tables("bankche").Rows(0)(0) = "All"
        byAccCB.DataSource = myds.Tables("bankche")
        byAccCB.DisplayMember = ("chebook")
        Dim ds As New DataSet
        ' DISTINCT lists each payee once, even when that payee has many cheques.
        str = "SELECT DISTINCT payto FROM history_record"
        myda = New SqlCeDataAdapter(str, mycon)
        myda.Fill(ds, "history")
        myrow = ds.Tables("history").NewRow
        ds.Tables("history").Rows.InsertAt(myrow, 0)
        ds.Tables("history").Rows(0)(0) = "All"
        byPayeeCB.DataSource = ds.Tables("history")
        byPayeeCB.DisplayMember = "payto"
        mycon.Close()
    End Sub

    Private Sub genBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles genBtn.Click
        Dim str As String = ""
        report_define(str)
        report_bydate()

    End Sub
    Private Sub report_define(ByRef str As String)
        Dim date_define As String

        ' Chooses which stored date column the range applies to: the creation date or the date on
        ' the cheque.
        If createdD.Checked Then
            date_define = "c_date"
        ElseIf chequeD.Checked Then
            date_define = "date"
        End If

        Dim selectitem As String = "SELECT * FROM history_record"
        Dim clause As String = ""
        Dim clause2 As String = ""
        ' Unless void cheques are wanted, void = '0' is added. It goes in as clause when it is the
        ' only condition, and as clause2 when it follows other conditions.
        If voidc.Checked = False Then
            clause = " WHERE void ='0'"
            clause2 = " And void= '0'"
        End If

        Dim accountcl As String = ""
        Dim payeecl As String = ""
        Dim datecl As String = ""

        Dim wherecl As String = " WHERE"
        Dim andcl As String = " AND "

        ' Each active filter adds its own bit (account 1, date 2, payee 4), so st names one of
        ' eight combinations. Example: with account and payee set and void unchecked, st is 5 and
        ' the query is SELECT * FROM history_record WHERE cheBook = @cheBook AND payto = @payto
        ' And void= '0'.
        Dim st As Integer = 0

        If byAccCB.Text <> "All" Then
            accountcl = " cheBook = @cheBook"
            st += 1
        End If
        If byPayeeCB.Text <> "All" Then
            payeecl = " payto = @payto"
            st += 4
        End If
        If alltime.Checked = False Then
            ' The upper bound is exclusive. report_bydate passes the day after dateTo, so the
            ' whole last day is included.
            datecl = " " & date_define & " >= @dateFrom AND " & date_define & " < @dateTo "
            st += 2
        End If

        ' state =1 account only 
        'state =2 date only
        'state = 3 account + date
        'state =4 payee only
        'state = 5 payee + account
        'state = 6 payee + date
        'state =7 payee + date + account

        Select Case st
            Case 0
                str = selectitem + clause
            Case 1
                str = selectitem + wherecl + accountcl + clause2
            Case 2
                str = selectitem + wherecl + datecl + clause2
            Case 3
                str = selectitem + wherecl + accountcl + andcl + datecl + clause2
            Case 4
                str = selectitem + wherecl + payeecl + clause2
            Case 5
                str = selectitem + wherecl + accountcl + andcl + payeecl + clause2
            Case 6
                str = selectitem + wherecl + payeecl + andcl + datecl + clause2
            Case 7
                str = selectitem + wherecl + accountcl + andcl + payeecl + andcl + datecl + clause2
        End Select


    End Sub
    Private Sub report_bydate()

        Dim dr As New Microsoft.Reporting.WinForms.ReportDataSource
        Dim mycon As New SqlCeConnection

        Dim ds As New DataSet
        Dim str As String
        Dim Adapater As SqlCeDataAdapter

        Dim InputStr = "Data Source=|DataDirectory|\history_record_set.sdf"
        ' The query text holds only placeholders; the values are bound below as command
        ' parameters.
        report_define(str)

        mycon.ConnectionString = (InputStr)
        mycon.Open()
        Try
            Adapater = New SqlCeDataAdapter(str, mycon)
            ' These tests must stay in step with report_define, which only puts @cheBook, @payto or
            ' the date bounds in the query when the same condition holds.
            If byAccCB.Text <> "All" Then
                Adapater.SelectCommand.Parameters.AddWithValue("@cheBook", byAccCB.Text)
            End If
            If byPayeeCB.Text <> "All" Then
                Adapater.SelectCommand.Parameters.AddWithValue("@payto", byPayeeCB.Text)
            End If
            If alltime.Checked = False Then
                Adapater.SelectCommand.Parameters.AddWithValue("@dateFrom", dateFrom.Value.Date)
                ' Example: choosing the same day in both pickers gives midnight of that day up to
                ' midnight of the next, a one-day window.
                Adapater.SelectCommand.Parameters.AddWithValue("@dateTo", dateTo.Value.Date.AddDays(1))
            End If
            Adapater.Fill(ds, "history_record")
        Finally
            ' Runs even if the fill throws, so the connection is always closed.
            mycon.Close()
        End Try

        Dim reportParam As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        reportParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("genDate", DateTimePicker1.Text))
        reportParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("chequebook", byAccCB.Text))
        ' Header values go to the report as text. When all time is selected, from and to are sent
        ' as empty strings.
        If alltime.Checked = False Then
            reportParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("from", dateFrom.Text))
            reportParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("to", dateTo.Text))
        Else
            reportParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("from", ""))
            reportParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("to", ""))
        End If


        ' Clearing first stops data sources from piling up over repeated clicks. The name
        ' history_record is how the local report binds the table to its dataset.
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.ReportPath = "Report2.rdlc"


        ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("history_record", (ds.Tables("history_record"))))
        ReportViewer1.LocalReport.SetParameters(reportParam)
        ReportViewer1.DocumentMapCollapsed = True
        ReportViewer1.RefreshReport()


    End Sub
   
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            If Me.Cursor = Cursors.SizeWE Then
                ' With the width cursor showing, dragging the top panel resizes the width instead
                ' of moving the form.
                Me.Width = MousePosition.X - Me.Location.X
            Else
                Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
            End If
        End If
    End Sub

    Private Sub toppanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub reportsum_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles toppanel.MouseHover, MyBase.MouseHover
        ' A 12-pixel band along the right and bottom edges selects a resize cursor. The corner is
        ' tested first, so it takes priority over either single edge.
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

    Private Sub reportsum_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' While the left button is held, resizes the width, the height or both, based on the cursor
    ''' set by the hover handler.
    ''' </summary>
    Private Sub reportsum_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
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

    Private Sub closeL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeL.Click
        Me.Close()
    End Sub

    Private Sub minL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minL.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub maxL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxL.Click
        ' A size equal to the working area is taken as maximized, so the click restores the saved
        ' bounds. Otherwise it saves the current bounds and fills the working area from the screen
        ' origin.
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

  
End Class
