' Loads cheque history rows from a local SQL Server Compact database into four parallel lists and
' plots them on a chart, either as amount totals or as cheque counts per payee. The view-by combo
' picks the query and the preparation: all rows, one combined total, one payee's rows, or counts
' per payee. The button then draws the prepared data. All of this goes through the shared sql
' field, which collect_data reads after one of the sql_ helpers has set it. The colour and
' chart-type combos restyle the single "Amount" series and the chart area on their own.
Imports System.Data.SqlServerCe
Public Class report
    ''' <summary>
    ''' chenolist, payeelist, amountlist and chedatelist are parallel: index i in each comes from
    ''' the same fetched row, and collect_data clears and refills all four together.
    ''' </summary>
    Private chenolist As New ArrayList
    Private payeelist As New ArrayList
    Private amountlist As New ArrayList
    Private chedatelist As New ArrayList

    ''' <summary>
    ''' Parallel result lists, with one entry per distinct payee: the payee in payeecount and its
    ''' summed amount or cheque count at the same index in cheqcount.
    ''' </summary>
    Private payeecount As New ArrayList
    Private cheqcount As New ArrayList

    ''' <summary>
    ''' Query text that collect_data runs; the sql_ helpers overwrite it through their ByRef
    ''' parameter before each fetch.
    ''' </summary>
    Private sql As String = "SELECT * FROM history_record"
    Private sqlstate As Integer = 0
    Private sqldate As Integer = 0

    Private Sub report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        default_color()
        ' view_payee binds the payee combo. Any SelectedIndexChanged that binding raises points
        ' sql at a single payee, so sql_all afterwards resets it to all rows before the first
        ' fetch.
        view_payee()
        sql_all(sql)
        collect_data()
    End Sub

    Private Sub load_payee_data()
    End Sub

    ''' <summary>
    ''' Runs the current sql and replaces the four lists with the result, reading columns by
    ''' position 0 to 3. An empty result leaves all four lists empty.
    ''' </summary>
    Private Sub collect_data()
        payeelist.Clear()
        chenolist.Clear()
        amountlist.Clear()
        chedatelist.Clear()

        Dim conn As New SqlCeConnection()
        Dim da As SqlCeDataAdapter
        Dim ds As New DataSet
        conn.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"
        conn.Open()
        ' Open sits outside the Try, so a failed open leaves nothing to close. Finally closes the
        ' connection even when Fill throws.
        Try
            da = New SqlCeDataAdapter(sql, conn)
            da.Fill(ds, "table")
            For i As Integer = 0 To ds.Tables(("table")).Rows.Count - 1
                chenolist.Add(ds.Tables("table").Rows(i).Item(0))
                payeelist.Add(ds.Tables("table").Rows(i).Item(1))
                amountlist.Add(ds.Tables("table").Rows(i).Item(2))
                chedatelist.Add(ds.Tables("table").Rows(i).Item(3))
            Next
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sums amountlist per distinct payee and plots one point for each. For payees A, B, A with
    ''' amounts 10, 20, 5, the result is A = 15 and B = 20. The outer loop computes a sum on every
    ''' row, but a payee already in payeecount is not added again, so each payee appears once, in
    ''' order of first appearance.
    ''' </summary>
    Private Sub generate_report()
        payeecount.Clear()
        cheqcount.Clear()

        Dim conds As Boolean = True
        For i As Integer = 0 To payeelist.Count - 1
            Dim conta As Boolean = False
            Dim search As String = payeelist.Item(i)
            Dim summ As Long = 0
            For s As Integer = 0 To payeelist.Count - 1
                If search = payeelist.Item(s) Then
                    summ = summ + amountlist.Item(s)
                End If

            Next
            For se As Integer = 0 To payeecount.Count - 1
                If payeecount.Item(se) = payeelist.Item(i) Then
                    conta = True
                End If
            Next

            ' On the first pass payeecount is empty, so conta is already False and the row is
            ' added whichever flag decides.
            If conds = True Or conta = False Then
                payeecount.Add(search)
                cheqcount.Add(summ)
                conds = False
            End If
        Next
        Chart1.Series("Amount").Points.Clear()
        For k As Integer = 0 To payeecount.Count - 1
            Chart1.Series("Amount").Points.AddXY(payeecount.Item(k), cheqcount.Item(k))
        Next
        ' Points are added before report_setting, so the chosen chart type applies to the new
        ' data.
        report_setting()
    End Sub

    ''' <summary>
    ''' Folds every amount into amountlist(0) and leaves payeelist holding only "Total", so a later
    ''' generate_report plots one point. Amounts 10, 20, 5 give Total = 35. With no rows, the 0
    ''' placeholder gives Total = 0.
    ''' </summary>
    Private Sub total_report()
        If amountlist.Count = 0 Then amountlist.Add(0)
        ' The loop bound comes from payeelist, which still holds one entry per row at this point
        ' because it is cleared only after the loop.
        For i As Integer = 1 To payeelist.Count - 1
            amountlist(0) = amountlist(0) + amountlist(i)
        Next
        payeelist.Clear()
        payeelist.Add("Total")
    End Sub

    ''' <summary>
    ''' Reads the whole table without clearing the lists first, so each call appends every row again
    ''' after what the lists already hold.
    ''' </summary>
    Private Sub by_user()

        Dim conn As New SqlCeConnection()
        Dim da As SqlCeDataAdapter
        Dim ds As New DataSet
        Dim sql As String
        Dim i As Integer = -1
        conn.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"
        sql = "SELECT * FROM history_record"
        conn.Open()
        da = New SqlCeDataAdapter(sql, conn)
        da.Fill(ds, "table")
        For w As Integer = 0 To ds.Tables(("table")).Rows.Count - 1
            chenolist.Add(ds.Tables("table").Rows(w).Item(0))
            payeelist.Add(ds.Tables("table").Rows(w).Item(1))
            amountlist.Add(ds.Tables("table").Rows(w).Item(2))
            chedatelist.Add(ds.Tables("table").Rows(w).Item(3))
            i = i + 1
        Next
        conn.Close()

    End Sub
    ''' <summary>
    ''' Picks the query from state: 0 and 1 give all rows, and 2 filters on the payee combo's text.
    ''' </summary>
    Private Sub sql_generator(ByRef sql As String, ByRef state As Integer, ByRef sqldate As Integer)
        Select Case state
            Case 0
                sql = "SELECT * FROM history_record"
            Case 1
                sql = "SELECT * FROM history_record"
            Case 2
                sql = "SELECT * FROM history_record WHERE payto= '" & Replace(searchPayeeCB.Text, "'", "''") & " '"
        End Select
        Select Case sqldate
            Case 0
        End Select
    End Sub
    Private Sub sql_all(ByRef sql As String)
        sql = "SELECT * FROM history_record"
    End Sub
    ''' <summary>
    ''' Doubling single quotes keeps a name such as O'Neil inside the literal as 'O''Neil'.
    ''' </summary>
    Private Sub sql_byUser(ByRef sql As String, ByRef user As String)
        sql = "Select * FROM history_record WHERE payto='" & Replace(user, "'", "''") & "'"
    End Sub

    Private Sub sql_date(ByRef sql As String, ByRef date_time As DateTime)
        sql = "SELECT * FROM history_record WHERE date="
    End Sub

    ''' <summary>
    ''' Fills the payee combo with each distinct payto value, which also feeds sql_byUser through
    ''' the combo's Text.
    ''' </summary>
    Private Sub view_payee()

        Dim conn As New SqlCeConnection()
        Dim da As SqlCeDataAdapter
        Dim ds As New DataSet
        Dim sql As String
        conn.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"
        sql = "SELECT DISTINCT payto FROM history_record"
        conn.Open()
        da = New SqlCeDataAdapter(sql, conn)
        da.Fill(ds, "payee")

        searchPayeeCB.DataSource = ds.Tables("payee")
        searchPayeeCB.DisplayMember = "payto"
        conn.Close()

    End Sub

    ''' <summary>
    ''' Same grouping as generate_report, but it counts rows per payee instead of summing amounts:
    ''' A, B, A gives A = 2 and B = 1. It only fills the lists. Plotting happens in
    ''' generate_count_report.
    ''' </summary>
    Private Sub count_cheque()
        payeecount.Clear()
        cheqcount.Clear()

        Dim conds As Boolean = True
        For i As Integer = 0 To payeelist.Count - 1
            Dim conta As Boolean = False
            Dim search As String = payeelist.Item(i)
            Dim cont As Integer = 0
            For s As Integer = 0 To payeelist.Count - 1
                If search = payeelist.Item(s) Then
                    cont = cont + 1
                End If

            Next
            For se As Integer = 0 To payeecount.Count - 1
                If payeecount.Item(se) = payeelist.Item(i) Then
                    conta = True
                End If
            Next

            If conds = True Or conta = False Then
                payeecount.Add(search)
                cheqcount.Add(cont)
                conds = False
            End If
        Next
    End Sub

    Private Sub generate_count_report()
        Chart1.Series("Amount").Points.Clear()
        For k As Integer = 0 To payeecount.Count - 1
            Chart1.Series("Amount").Points.AddXY(payeecount.Item(k), cheqcount.Item(k))
        Next
        report_setting()
    End Sub

    ''' <summary>
    ''' Maps the chart-form combo text to a series chart type. Text that matches no case leaves the
    ''' current type unchanged.
    ''' </summary>
    Private Sub report_setting()
        Select Case chartFormCB.Text
            Case "Pie"
                Chart1.Series("Amount").ChartType = DataVisualization.Charting.SeriesChartType.Pie
            Case "Bar"
                Chart1.Series("Amount").ChartType = DataVisualization.Charting.SeriesChartType.Bar
            Case "Chart"
                Chart1.Series("Amount").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Case "Plot"
                Chart1.Series("Amount").ChartType = DataVisualization.Charting.SeriesChartType.Point
            Case "Pyramid Rank"
                Chart1.Series("Amount").ChartType = DataVisualization.Charting.SeriesChartType.Pyramid
        End Select
    End Sub

    Private Sub color_setting()

    End Sub

    ''' <summary>
    ''' Each colour routine maps fixed names to colours. Any other entry opens ColorDialog1, and
    ''' cancelling the dialog keeps the current colour.
    ''' </summary>
    Private Sub fore_color()

        Select Case labelcolorCB.Text
            Case "Default"
                Chart1.Series("Amount").LabelForeColor = Color.Wheat
            Case "Red"
                Chart1.Series("Amount").LabelForeColor = Color.Red
            Case "Yellow"
                Chart1.Series("Amount").LabelForeColor = Color.Yellow
            Case "Blue"
                Chart1.Series("Amount").LabelForeColor = Color.Blue
            Case "Green"
                Chart1.Series("Amount").LabelForeColor = Color.Green
            Case "Black"
                Chart1.Series("Amount").LabelForeColor = Color.Black
            Case Else
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Chart1.Series("Amount").LabelForeColor = ColorDialog1.Color
                End If

        End Select

    End Sub

    Private Sub chart_color()
        Select Case chartcolorCB.Text
            Case "Default"
                Chart1.Series("Amount").Color = Color.Tan
            Case "Red"
                Chart1.Series("Amount").Color = Color.Red
            Case "Yellow"
                Chart1.Series("Amount").Color = Color.Yellow
            Case "Blue"
                Chart1.Series("Amount").Color = Color.Blue
            Case "Green"
                Chart1.Series("Amount").Color = Color.Green
            Case "Black"
                Chart1.Series("Amount").Color = Color.Black
            Case Else
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Chart1.Series("Amount").Color = ColorDialog1.Color
                End If

        End Select
    End Sub

    Private Sub back_color()
        Select Case backcolorCB.Text
            Case "Default"
                Chart1.BackColor = Color.WhiteSmoke
            Case "Red"
                Chart1.BackColor = Color.Red
            Case "Yellow"
                Chart1.BackColor = Color.Yellow
            Case "Blue"
                Chart1.BackColor = Color.Blue
            Case "Green"
                Chart1.BackColor = Color.Green
            Case "White"
                Chart1.BackColor = Color.White
            Case "Black"
                Chart1.BackColor = Color.Black
            Case Else
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Chart1.BackColor = ColorDialog1.Color
                End If

        End Select
    End Sub

    Private Sub chart_backcolor()
        Select Case graphcolorCB.Text
            Case "Default"
                Chart1.ChartAreas(0).BackColor = Color.SteelBlue
            Case "Red"
                Chart1.ChartAreas(0).BackColor = Color.Red
            Case "Yellow"
                Chart1.ChartAreas(0).BackColor = Color.Yellow
            Case "Blue"
                Chart1.ChartAreas(0).BackColor = Color.Blue
            Case "Green"
                Chart1.ChartAreas(0).BackColor = Color.Green
            Case "White"
                Chart1.ChartAreas(0).BackColor = Color.White
            Case "Black"
                Chart1.ChartAreas(0).BackColor = Color.Black
            Case Else
                If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Chart1.ChartAreas(0).BackColor = ColorDialog1.Color
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex fires each combo's SelectedIndexChanged handler when the index
    ''' actually changes, which applies that entry's colour. On load, and after the default button,
    ''' all four colour settings come from the combos' first entries.
    ''' </summary>
    Private Sub default_color()
        labelcolorCB.SelectedIndex = 0
        chartcolorCB.SelectedIndex = 0
        backcolorCB.SelectedIndex = 0
        graphcolorCB.SelectedIndex = 0
    End Sub

    Private Sub labelcolorCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles labelcolorCB.SelectedIndexChanged
        fore_color()
    End Sub

    Private Sub chartcolorCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles chartcolorCB.SelectedIndexChanged
        chart_color()
    End Sub

    Private Sub backcolorCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles backcolorCB.SelectedIndexChanged
        back_color()
    End Sub

    Private Sub graphcolorCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles graphcolorCB.SelectedIndexChanged
        chart_backcolor()
    End Sub

    Private Sub defbtn_Click(sender As Object, e As EventArgs) Handles defbtn.Click
        default_color()
    End Sub

    ''' <summary>
    ''' Index 3 draws the counts that count_cheque prepared when that view was selected. The other
    ''' views recompute amount sums from the current lists, so a view must be selected before this
    ''' button gives the matching chart.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If viewByCB.SelectedIndex = 3 Then
            generate_count_report()
        Else
            generate_report()
        End If
    End Sub

    Private Sub viewByCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles viewByCB.SelectedIndexChanged

        viewby_report()

    End Sub

    ''' <summary>
    ''' Each view sets sql, refetches, then prepares the lists. View 1 collapses them into a single
    ''' total, and view 3 precomputes the per-payee counts. Only view 2 shows the payee picker and
    ''' filters on its current text.
    ''' </summary>
    Private Sub viewby_report()
        Select Case viewByCB.SelectedIndex
            Case 0
                Label10.Hide()
                searchPayeeCB.Hide()
                sql_all(sql)
                collect_data()
            Case 1
                Label10.Hide()
                searchPayeeCB.Hide()
                sql_all(sql)
                collect_data()
                total_report()
            Case 2
                Label10.Show()
                searchPayeeCB.Show()
                sql_byUser(sql, searchPayeeCB.Text)
                collect_data()
            Case 3
                Label10.Hide()
                searchPayeeCB.Hide()
                sql_all(sql)
                collect_data()
                count_cheque()
        End Select
    End Sub

    ''' <summary>
    ''' Choosing another payee refetches only that payee's rows into the lists. The chart is redrawn
    ''' only when the button is clicked.
    ''' </summary>
    Private Sub searchPayeeCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles searchPayeeCB.SelectedIndexChanged
        sql_byUser(sql, searchPayeeCB.Text)
        collect_data()
    End Sub
End Class
