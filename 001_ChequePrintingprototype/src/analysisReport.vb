' Builds a filtered query over the history_record table of a local SQL Server Compact database and
' loads the matching rows into a DataSet. It then shows them in a ReportViewer through one of five
' RDLC layouts chosen in chartFormCB. On load the cheque-book and payee combo boxes are filled,
' each headed by an inserted "All" row, and picking a cheque book reloads the payee list for that
' book. The generate button runs report_define for the SQL text, fills the table, reshapes columns
' for the chosen type and passes captions from define_para as report parameters. The remaining
' handlers drag, resize, minimise and maximise the window by hand.
Imports System.Data.SqlServerCe
Imports System.Math
Imports Microsoft.Reporting.WinForms
Public Class analysisReport
    ''' <summary>
    ''' Adds the &amp;H20000 bit to whatever class style the base form sets; the value is read when
    ''' the window handle is created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles generateBTN.Click
        generating()
    End Sub

    ''' <summary>
    ''' Binds chebookCB to cheBook values from bankche and searchPayeeCB to distinct payto values,
    ''' using one connection that is closed at the end.
    ''' </summary>
    Private Sub initiatelize_combobox()
        Dim chebDS As New DataSet
        Dim sqlche As String = "SELECT cheBook FROM bankche"
        Dim connection As New SqlCeConnection
        Dim strcon As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        connection.ConnectionString = strcon
        connection.Open()
        Dim sdacheck As New SqlCeDataAdapter(sqlche, connection)
        sdacheck.Fill(chebDS, "bankche")
        ' NewRow only takes the table's schema, and InsertAt(…, 0) puts the row first, so "All" is
        ' the top entry that report_define and chebookCB_SelectedIndexChanged compare against as
        ' text.
        Dim newRow As DataRow = chebDS.Tables("bankche").NewRow()
        chebDS.Tables("bankche").Rows.InsertAt(newRow, 0)
        chebDS.Tables("bankche").Rows(0).Item(0) = "All"
        chebookCB.DataSource = chebDS.Tables("bankche")
        chebookCB.DisplayMember = "chebook"

        'initiate combobox
        Dim SDS As New DataSet
        sqlche = "SELECT DISTINCT payto FROM history_record"
        sdacheck = New SqlCeDataAdapter(sqlche, connection)
        sdacheck.Fill(SDS, "history")
        newRow = SDS.Tables("history").NewRow()
        SDS.Tables("history").Rows.InsertAt(newRow, 0)
        SDS.Tables("history").Rows(0).Item(0) = "All"
        searchPayeeCB.DataSource = SDS.Tables("history")
        searchPayeeCB.DisplayMember = "payto"
        connection.Close()
    End Sub
    ''' <summary>
    ''' Writes the full SELECT into str through ByRef. The variable count is a bit set: 1 for cheque
    ''' book, 2 for date range and 4 for payee. Example: book "B1", payee "P", all-time checked and
    ''' void unchecked give count 5 and "SELECT * FROM history_record WHERE cheBook ='B1' AND  payto
    ''' ='P' And void= '0'".
    ''' </summary>
    Private Sub report_define(ByRef str As String) ' get the string for searching into the data set
        Dim datecom As String
        ' The radio choice picks which column the date range is tested on: c_date for the created
        ' date, date for the cheque date.
        If createdD.Checked Then
            datecom = "c_date"
        ElseIf chequeD.Checked Then
            datecom = "date"
        End If
        'void cheque option
        Dim whereV = "" 'without void
        Dim andV = ""
        ' With the void box unchecked, only rows with void '0' are kept. whereV is used when no
        ' other filter applies and andV is appended otherwise, so the void test always comes last.
        If voidc.Checked = False Then
            whereV = " WHERE void ='0'"
            andV = " And void= '0'"
        End If

        Dim csql As String = "SELECT * FROM history_record"
        Dim chebCombine As String = ""
        Dim payCombine As String = ""
        Dim dateCombine As String = ""
        Dim mixStart As String = " WHERE"
        Dim mixmid As String = " AND "
        Dim count As Integer = 0 ' for combining value of choices

        If chebookCB.Text <> "All" Then 'for the one have all data in cheBook
            ' Single quotes are doubled so a value stays inside its SQL literal, e.g. A'B becomes
            ' 'A''B'.
            chebCombine = " cheBook ='" & chebookCB.Text.Replace("'", "''") & "'"
            count += 1
        End If

        If searchPayeeCB.Text <> "All" Then
            payCombine = " payto ='" & searchPayeeCB.Text.Replace("'", "''") & "'"
            count += 4
        End If

        If alltimechk.Checked = False Then
            ' Both ends use Value.Date, so the time part is dropped. The dates are turned into
            ' text in the culture-independent yyyy-MM-dd format.
            dateCombine = " " & datecom & " BETWEEN '" & fromDT.Value.Date.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) & "' AND '" & toDT.Value.Date.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture) & "' "
            count += 2
        End If
        ' All eight combinations of the three bits, 0 to 7, have a case, so str is always
        ' assigned.
        Select Case count
            Case 0 'all data selected
                str = csql & whereV
            Case 1 'cheBook equal
                str = csql & mixStart & chebCombine & andV
            Case 2 'date between 
                str = csql & mixStart & dateCombine & andV
            Case 3 'cheBook and date
                str = csql & mixStart & chebCombine & mixmid & dateCombine & andV
            Case 4 'payto only
                str = csql & mixStart & payCombine & andV
            Case 5 ' cheBook and payto
                str = csql & mixStart & chebCombine & mixmid & payCombine & andV
            ' Payee and date range.
            Case 6
                str = csql & mixStart & payCombine & mixmid & dateCombine & andV
            Case 7 ' all
                str = csql & mixStart & chebCombine & mixmid & payCombine & mixmid & dateCombine & andV

        End Select
    End Sub
    ''' <summary>
    ''' Order matters: the SQL is built, the table is filled and the connection closed in Finally,
    ''' then the rows are reshaped, the parameters are gathered and the report is bound. sqlStr
    ''' needs no starting value because report_define always assigns it.
    ''' </summary>
    Private Sub generating()
        Dim rds As New ReportDataSource
        Dim sqlStr As String
        Dim connection As New SqlCeConnection
        Dim strcon As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim historyDS As New DataSet
        report_define(sqlStr)
        connection.ConnectionString = strcon
        connection.Open()
        Try
            Dim sdahistory As New SqlCeDataAdapter(sqlStr, connection) ' change to the new string depending on choices
            sdahistory.Fill(historyDS, "history_record")
        Finally
            connection.Close()
        End Try

        Dim parameters As New List(Of ReportParameter)

        Dim loop1 As Integer = 0
        ' Columns are addressed by position from SELECT *, so these edits depend on the table's
        ' column order. Index 1 overwrites column 1 with "column 0 - column 1". Index 2 sets
        ' column 2 to 1 in every row. Only the in-memory DataSet changes, since nothing writes
        ' back to the database.
        Select Case Type.SelectedIndex 'for chart we have to edit the data set according to the information
            Case 0
            Case 1
                For loop1 = 0 To historyDS.Tables("history_record").Rows.Count - 1
                    historyDS.Tables("history_record").Rows(loop1).Item(1) = historyDS.Tables("history_record").Rows(loop1).Item(0).ToString & " - " & historyDS.Tables("history_record").Rows(loop1).Item(1).ToString
                Next
            Case 2
                For loop1 = 0 To historyDS.Tables("history_record").Rows.Count - 1
                    historyDS.Tables("history_record").Rows(loop1).Item(2) = 1
                Next
        End Select
        'user defien
        Dim title As String = "", sortby As String = "", chebook As String = "", notetitle As String = "", description As String = ""
        ' All five parameters are always passed. Those whose option is off stay as empty strings.
        define_para(title, sortby, chebook, notetitle, description)
        parameters.Add(New ReportParameter("title", title))
        parameters.Add(New ReportParameter("sortby", sortby))
        parameters.Add(New ReportParameter("chebook", chebook))
        parameters.Add(New ReportParameter("notetitle", notetitle))
        parameters.Add(New ReportParameter("description", description))
        Dim rdlcuse As String
        ' Maps the chart style index to an RDLC file name, which is loaded as a relative path.
        Select Case chartFormCB.SelectedIndex
            Case 0
                rdlcuse = "chart_report"
            Case 1
                rdlcuse = "bar_report"
            Case 2
                rdlcuse = "pie_report"
            Case 3
                rdlcuse = "pyramid_report"
            Case 4
                rdlcuse = "line_report"
        End Select

        ' Clearing first stops a second data source from being added on every generate. The name
        ' "history_record" has to match the dataset name used inside the RDLC files.
        ReportViewer1.LocalReport.DataSources.Clear() ' to clear the report gridview to give space for the new to view data.
        ReportViewer1.LocalReport.ReportPath = rdlcuse & ".rdlc" 'choose for cahrt, bar, pie, pyramid or line graph(worst)
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("history_record", historyDS.Tables("history_record")))
        ' Parameters are set after ReportPath so they apply to the report definition just chosen.
        ReportViewer1.LocalReport.SetParameters(parameters)
        ReportViewer1.DocumentMapCollapsed = True
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' The radio button is set before the lists are filled, so a date column is already chosen if a
    ''' report is built straight away.
    ''' </summary>
    Private Sub analysisReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        createdD.Checked = True 'initiate radio button
        initiatelize_combobox() 'initiate combo box
        chartFormCB.SelectedIndex = 0 'initiate combo box
        Type.SelectedIndex = 0 'Initiate combo box
    End Sub

    Private Sub chebookCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chebookCB.SelectedIndexChanged
        Dim sql As String = "SELECT DISTINCT payto FROM history_record"
        If chebookCB.Text <> "All" Then
            sql = "SELECT DISTINCT payto FROM history_record WHERE chebook = @chebook"
        End If
        Dim connection As New SqlCeConnection
        Dim strcon As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim SDS As New DataSet
        connection.ConnectionString = strcon
        connection.Open()
        Dim sdacheck As New SqlCeDataAdapter(sql, connection)
        If chebookCB.Text <> "All" Then
            sdacheck.SelectCommand.Parameters.AddWithValue("@chebook", chebookCB.Text)
        End If
        sdacheck.Fill(SDS, "history")
        Dim newRow As DataRow = SDS.Tables("history").NewRow()
        SDS.Tables("history").Rows.InsertAt(newRow, 0)
        SDS.Tables("history").Rows(0).Item(0) = "All"
        searchPayeeCB.DataSource = SDS.Tables("history")
        searchPayeeCB.DisplayMember = "payto"
        connection.Close()
        searchPayeeCB.Refresh()


    End Sub
    ''' <summary>
    ''' Fills only the captions whose options allow it and leaves the rest untouched, so they arrive
    ''' as the empty strings the caller passed in.
    ''' </summary>
    Private Sub define_para(ByRef title As String, ByRef sortby As String, ByRef chebook As String, ByRef notetitle As String, ByRef description As String)


        If cusTitleCK.Checked Then
            title = titleTXT.Text
        End If
        If NoteCK.Checked Then
            notetitle = NTitleTXT.Text
            description = descripTXT.Text
        End If
        If hideinfo.Checked = False Then
            If alltimechk.Checked = False Then
                ' Uses the pickers' display text, unlike the invariant yyyy-MM-dd text used in the
                ' SQL. With all time checked and chart text "Pie", this gives "Pie Report ".
                sortby = chartFormCB.Text & " Report From : " & fromDT.Text & " To " & toDT.Text
            Else
                sortby = chartFormCB.Text & " Report "
            End If
        End If
        ' The "All" choice yields an empty caption rather than the word All.
        If hidechebook.Checked = False Then
            chebook = chebookCB.Text
            If chebookCB.Text = "All" Then
                chebook = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Dragging the title panel keeps the grab offset from toppanel_MouseDown. Example: pressing at
    ''' screen X 500 with the form at 450 gives pointA 50, and moving to 600 puts the form's left
    ''' edge at 550. With the SizeWE cursor it widens the form instead.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            If Cursor = Cursors.SizeWE Then
                Width = MousePosition.X - Me.Location.X
            Else
                Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Offset of the mouse from the form's top-left corner at mouse-down, in screen coordinates.
    ''' </summary>
    Dim pointA As Integer
    Dim pointB As Integer
    Private Sub toppanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub


    ''' <summary>
    ''' Treats a 12-pixel band inside the right and bottom edges as a resize handle, tested in
    ''' screen coordinates. The corner is tested first so both edges together give the diagonal
    ''' cursor. Example: a form at X 100 that is 400 wide has its right band at X 488 and beyond.
    ''' </summary>
    Private Sub reportsum_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseHover, toppanel.MouseHover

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
    ''' The resize mode comes from the cursor set while hovering. The new width or height is the
    ''' pointer position minus the form origin, so the dragged edge follows the pointer.
    ''' </summary>
    Private Sub reportsum_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            If Cursor = Cursors.SizeWE Then
                Width = MousePosition.X - Me.Location.X
            ElseIf Cursor = Cursors.SizeNS Then
                Height = MousePosition.Y - Me.Location.Y
            ElseIf Cursor = Cursors.SizeNWSE Then
                Width = MousePosition.X - Me.Location.X
                Height = MousePosition.Y - Me.Location.Y
            End If
        End If

    End Sub

    Private Sub closeL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeL.Click
        Me.Close()
    End Sub

    Private Sub minL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minL.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Bounds saved before maximising, used to restore the form.
    ''' </summary>
    Dim minimizelocation As Point
    Dim minimizesize As Size
    ''' <summary>
    ''' A form exactly the size of the primary screen's working area counts as maximised and is
    ''' restored to the saved bounds. Otherwise the current bounds are saved and the form fills that
    ''' area from (0, 0).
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
End Class
