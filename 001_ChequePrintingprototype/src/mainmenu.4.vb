' Drives the main form of a cheque-writing tool backed by a local SQL Server Compact file: it
' loads cheque books, each book's cheque history, deleted-book history and favourite payees into
' grids, writes new cheques to history and a print queue, and deletes or voids history rows. Each
' load opens its own connection, fills a fresh DataSet kept in a form field (ds0 history, ds1
' favourites, ds2 cheque books, ds3 deleted) and rebinds the matching grid or combo box. Deletion
' relies on that: a row is first deleted inside the bound DataSet, then remove_record writes the
' change and reloads. A right-click on a grid stores the row index in the shared selected field,
' which the context-menu handlers read later. Typing in the amount boxes turns the digits into
' words, and the top panel's mouse handlers move and widen the window.
Imports System.Data.SqlServerCe
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data

Partial Public Class mainmenu
    Inherits System.Windows.Forms.Form



    ''for resize form

#Region "Databinding"
    '======================================================================================================================
    '                                       Databinding
    '——————————————————————————————————————————————————————————————————————————————————————————————————————————————————————————


    Private Sub view_deleted()
        ' Loads every history row whose cheBook contains " [Deleted] " into ds3 and DataGridView3,
        ' then calls strike_out after the rebind, as view_history does.
        Dim strsql As String
        ds3 = New DataSet
        Dim cn As New SqlCeConnection
        cn.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"
        ' In LIKE, "[[]" matches one literal "[" and a lone "]" is literal, so the pattern finds
        ' the text " [Deleted] " with a space on each side, anywhere in the name.
        strsql = "SELECT * FROM history_record WHERE cheBook LIKE '% [[]Deleted] %' "
        cn.Open()
        Dim da As New SqlCeDataAdapter(strsql, cn)
        da.Fill(ds3, "deleted")
        DataGridView3.DataSource = ds3.Tables("deleted")
        DataGridView3.Refresh()
        cn.Close()
        strike_out()

    End Sub

    Private Sub save_to_queue()
        Dim strsql As String
        ' Formatting to "dd/MM/yyyy" and parsing it back drops the time part of the picker value;
        ' the same culture is used both ways, so the round trip is exact.
        Dim chedate1 As Date = Date.ParseExact(CheDate.Value.ToString("dd/MM/yyyy"), "dd/MM/yyyy", Nothing)
        Dim newYmd As String = Date.Today.ToString("dd/MM/yyyy")
        Dim today As Date = Date.ParseExact(newYmd, "dd/MM/yyyy", Nothing)
        ' Whole and cent fields are joined with a point, with cents padded to two digits, so cents
        ' "5" means 5 cents. For example, "1250" and "5" give 1250.05.
        Dim amnt As Double = Double.Parse(amntInDTxt.Text + "." + centInDTxt.Text.PadLeft(2, "0"c))

        'text
        Dim amntchar As String = Format(amnt, "Standard")

        ' When digitstr is ticked the digit amount is framed with stars, so "1,250.05" is stored
        ' as "***1,250.05***".
        If digitstr.Checked = True Then
            amntchar = "***" + amntchar + "***"
        End If

        'date
        Dim datechar As String = CheDate.Value.ToString(My.Settings.dateformat)
        ' The loop runs spacing + 1 times, and each pass puts a space between every pair of
        ' adjacent characters, so a gap of g spaces becomes 2g + 1. With spacing 0, "12" becomes
        ' "1 2"; with spacing 1 the second pass gives "1   2" (three spaces); with spacing 2 there
        ' are seven. A negative setting of -1 runs no pass.
        For x As Integer = 0 To Integer.Parse(My.Settings.spacing)
            ' Inserting from the end toward the start keeps the lower indexes valid while
            ' characters are added after them.
            For i As Integer = datechar.Length - 1 To 1 Step -1
                datechar = datechar.Insert(i, " ")
            Next
        Next

        'others
        Dim payee As String = paytoCB.Text
        Dim text2 As String = datechar
        Dim amnt1 As String = amntTxt.Text
        Dim amnt2 As String = amntchar

        Dim cn As New SqlCeConnection
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        ' The INSERT names no columns, so the ten parameters must stay in the printq table's
        ' column order.
        strsql = "INSERT INTO printq VALUES (@cheNo, @payTo, @amount, @cheDate, @cheBook, @today, @payee, @dateText, @amntText, @amntDigit) "
        cn.ConnectionString = constr
        cn.Open()
        Dim cmd As New SqlCeCommand(strsql, cn)
        cmd.Parameters.AddWithValue("@cheNo", CheNoTxt.Text)
        cmd.Parameters.AddWithValue("@payTo", paytoCB.Text)
        cmd.Parameters.AddWithValue("@amount", amnt.ToString)
        cmd.Parameters.AddWithValue("@cheDate", chedate1.ToString("dd/MM/yyyy"))
        cmd.Parameters.AddWithValue("@cheBook", bankche_CB.Text)
        cmd.Parameters.AddWithValue("@today", today.ToString("dd/MM/yyyy"))
        cmd.Parameters.AddWithValue("@payee", payee)
        cmd.Parameters.AddWithValue("@dateText", text2)
        cmd.Parameters.AddWithValue("@amntText", amnt1)
        cmd.Parameters.AddWithValue("@amntDigit", amnt2)
        cmd.ExecuteNonQuery()
        cn.Close()
        ' Only the history grid is reloaded here; callers run queue_count themselves to update the
        ' queue counter.
        view_history()
    End Sub

    ''' <summary>
    ''' Shows the number of rows in printq in QcountL, or leaves the label blank when the queue is
    ''' empty.
    ''' </summary>
    Private Sub queue_count()
        Dim sql As String
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        sql = "SELECT COUNT(*) FROM printq"
        Dim calAmountCon As New SqlCeConnection
        Dim total_amount As Integer
        calAmountCon.ConnectionString = constr
        calAmountCon.Open()
        Dim calAMnt As New SqlCeCommand(sql, calAmountCon)
        total_amount = calAMnt.ExecuteScalar

        If total_amount < 1 Then
            QcountL.Text = ""
        Else
            QcountL.Text = total_amount

        End If
        calAmountCon.Close()
    End Sub

    ''' <summary>
    ''' Reloads the history of the cheque book named in bankche_CB into a new ds0 and DataGridView1.
    ''' Delete_Click and remove_record rely on ds0 being the DataSet behind this grid.
    ''' </summary>
    Private Sub view_history()
        Dim strsql As String

        ds0 = New DataSet
        Dim cn As New SqlCeConnection
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        strsql = "SELECT * FROM history_record WHERE cheBook = @cheBook "
        cn.ConnectionString = constr
        cn.Open()
        Dim da As New SqlCeDataAdapter(strsql, cn)
        ' A different book name in the combo gives a different row set; a name that matches no
        ' book gives an empty grid.
        da.SelectCommand.Parameters.AddWithValue("@cheBook", bankche_CB.Text)
        da.Fill(ds0, "history")
        DataGridView1.DataSource = ds0.Tables("history")
        DataGridView1.Refresh()
        cn.Close()
        strike_out()

    End Sub

    ''' <summary>
    ''' Loads all favourite payees into a new ds1 and binds that one table to both DataGridView2 and
    ''' the payee combo box.
    ''' </summary>
    Private Sub view_fav()


        Dim strsql As String

        ds1 = New DataSet
        Dim cn As New SqlCeConnection
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        strsql = "SELECT * FROM favourite"
        cn.ConnectionString = constr
        cn.Open()
        Dim da As New SqlCeDataAdapter(strsql, cn)
        da.Fill(ds1, "favourite")

        DataGridView2.DataSource = ds1.Tables("favourite")
        ' Rebinding the combo resets its selection and text, which is why Button2_Click selects
        ' the saved name again afterwards.
        paytoCB.DataSource = ds1.Tables("favourite")
        paytoCB.DisplayMember = "payee"

        DataGridView1.Refresh()
        cn.Close()
    End Sub


    ''' <summary>
    ''' Adds a favourite payee and reloads the list; an empty name only shows a message. Unlike
    ''' add_bankcheque, it does not first query for an existing name.
    ''' </summary>
    Private Sub save_fav(ByVal text As String)
        If Not text = "" Then
            Dim cn As New SqlCeConnection
            Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
            Dim strsql As String = "INSERT INTO favourite VALUES (@payee ) "
            cn.ConnectionString = constr
            cn.Open()
            Dim cmd As New SqlCeCommand(strsql, cn)
            cmd.Parameters.AddWithValue("@payee", text)
            cmd.ExecuteNonQuery()
            cn.Close()
            view_fav()
        Else
            MsgBox("Invalid payee name.")
        End If


    End Sub

    ''' <summary>
    ''' Loads every cheque book into a new ds2 and binds it to bankche_CB, which sets off the
    ''' book-change handler.
    ''' </summary>
    Sub view_bankcheque()
        Dim strsql As String
        ds2 = New DataSet
        Dim cn As New SqlCeConnection
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        strsql = "SELECT * FROM bankche"
        cn.ConnectionString = constr
        cn.Open()
        Dim da As New SqlCeDataAdapter(strsql, cn)
        da.Fill(ds2, "bankche")

        ' DisplayMember goes first, so the SelectedIndexChanged that binding raises already reads the
        ' book's name and loads its history.
        bankche_CB.DisplayMember = "cheBook"
        bankche_CB.DataSource = ds2.Tables("bankche")
        cn.Close()

    End Sub

    ''' <summary>
    ''' Adds a cheque book only when no bankche row already has that name. A new row gets the
    ''' literal values 'default','0','0' after the name; the list is then reloaded and
    ''' chequebooksetting opens modally with NEWBOOK set to True.
    ''' </summary>
    Private Sub add_bankcheque(ByRef bank As String)
        Dim cn As New SqlCeConnection
        Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim strsql As String = "SELECT * FROM bankche WHERE cheBook = @cheBook"
        cn.ConnectionString = constr
        cn.Open()
        Dim cmd As New SqlCeCommand(strsql, cn)
        cmd.Parameters.AddWithValue("@cheBook", bank)
        Dim datareader As SqlCeDataReader = cmd.ExecuteReader

        If Not datareader.Read Then
            strsql = "INSERT INTO bankche VALUES (@cheBook,'default','0','0' ) "
            cmd = New SqlCeCommand(strsql, cn)
            cmd.Parameters.AddWithValue("@cheBook", bank)
            cmd.ExecuteNonQuery()
            ' The connection is closed before view_bankcheque and the modal dialog run, so nothing
            ' stays open while the dialog is shown.
            cn.Close()
            view_bankcheque()
            NEWBOOK = True
            chequebooksetting.ShowDialog()
        Else
            MsgBox("Cheque book already existed, please enter different name. ")
            cn.Close()
        End If
        datareader.Close()
    End Sub

    ''' <summary>
    ''' Writes the pending row deletions in one of the form's DataSets to the database and reloads
    ''' the matching grid. The command builder makes the DELETE command from the adapter's SELECT,
    ''' so callers pass an adapter over the whole table. "history" uses ds0, "deleted" uses ds3, and
    ''' any other name falls to ds1, the favourites.
    ''' </summary>
    Private Sub remove_record(ByRef da As SqlCeDataAdapter, ByRef table As String)
        Dim bulider As New SqlCeCommandBuilder(da)

        Dim cn As New SqlCeConnection
        If table = "history" Then

            da.Update(ds0, table)
            view_history()
        ElseIf table = "deleted" Then
            da.Update(ds3, table)
            view_deleted()
        Else
            da.Update(ds1, table)
            view_fav()
        End If
        cn.Close()
    End Sub

#End Region


#Region "button func"
    '==================================================================================================================
    '                                            button func
    '------------------------------------------------------------------------------------------------------------------

    Private Sub saveprintbtn_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveprintbtn.Click
        ' A False result means the cheque number is already used. The save steps run only when the
        ' number is new and the inputs pass.
        If cheque_no_functionValidation(CheNoTxt.Text) = True Then
            If inputvalidate() = True Then
                ' Order matters: the record is stored before queue_count reads the queue, and the
                ' form is cleared only after printing has read the fields.
                save_history()                                                                                     'include store print queue
                queue_count()
                printing("")
                field_clean()
            End If
        Else
            MsgBox("This cheque number already exist, please choose next cheque number.")
        End If
        ' This runs whether or not the save succeeded, so the cheque-number box is always
        ' refreshed for the current book.
        cheque_no_function(bankche_CB.Text, "")                                                                 'Auto increase cheque no by one

    End Sub


    ''' <summary>
    ''' Same checks as saveprintbtn_click, but it queues the cheque instead of printing it.
    ''' save_to_queue reads the form fields, so it must run before field_clean.
    ''' </summary>
    Private Sub svprintQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles svprintQ.Click
        If cheque_no_functionValidation(CheNoTxt.Text) = True Then
            If inputvalidate() = True Then
                save_history()
                save_to_queue()
                queue_count()
                field_clean()
            End If
        Else
            MsgBox("This cheque number already exist, please choose next cheque number.")
        End If
        cheque_no_function(bankche_CB.Text, "")                                                                      'Auto increase cheque no by one

    End Sub


    ''' <summary>
    ''' Runs on KeyUp and rebuilds the amount in words from scratch on each key: the digit count
    ''' picks the converter. For example, "1250" has four digits and goes to
    ''' thousand_digi_converter. Ten digits is the most handled; a Long holds that.
    ''' </summary>
    Private Sub amntInDTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles amntInDTxt.KeyUp
        string1 = ""                                                                                       'Empty number string 

        ' With an empty box the length is 0, which matches no case below, so clearing here is the
        ' only change to the words.
        If amntInDTxt.Text = "" Then
            amntTxt.Clear()
        End If


        Select Case amntInDTxt.TextLength
            Case 1
                numeric_convert(Long.Parse(amntInDTxt.Text), string1)
                amntTxt.Text = string1
                symbol_setting()
                amntTxt.Refresh()
            Case 2
                numeric_convert(Long.Parse(amntInDTxt.Text), string1)
                amntTxt.Text = string1
                symbol_setting()
                amntTxt.Refresh()
            Case 3
                hundred_digi_converter(Long.Parse(amntInDTxt.Text), string1)
                amntTxt.Text = string1
                symbol_setting()
                amntTxt.Refresh()
            Case 4 To 6
                thousand_digi_converter(Long.Parse(amntInDTxt.Text), string1)
                amntTxt.Text = string1
                symbol_setting()
                amntTxt.Refresh()
            Case 7 To 10
                million_digi_converter(Long.Parse(amntInDTxt.Text), string1)
                amntTxt.Text = string1
                symbol_setting()
                amntTxt.Refresh()
            ' At eleven digits or more the words are cleared, so inputvalidate will then reject
            ' the cheque as having no amount.
            Case Is >= 11
                MsgBox("Amount More than thousand million should enter manually.")
                amntTxt.Clear()
                amntTxt.Refresh()


        End Select

        convertshow()
        symbol_setting()
    End Sub

    ''' <summary>
    ''' Cent words are rebuilt into string2 on each KeyUp; an empty box leaves string2 empty, so
    ''' convertshow gets no cent part.
    ''' </summary>
    Private Sub centInDTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles centInDTxt.KeyUp
        string2 = ""                                                                                       'empty cent string array
        If centInDTxt.TextLength > 0 Then
            numeric_convert(Long.Parse(centInDTxt.Text), string2)
        End If



        convertshow()
        symbol_setting()
    End Sub

    ''' <summary>
    ''' A right-click on a data row selects only that row, records its index in selected for the
    ''' menu handlers, and opens CellOption at the cursor. Header clicks (row -1) and other buttons
    ''' only clear the selection.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDown
        DataGridView1.ClearSelection()
        If e.Button = MouseButtons.Right And e.RowIndex >= 0 Then
            selected = e.RowIndex
            DataGridView1.Rows(e.RowIndex).Selected = True
            CellOption.Show(MousePosition.X, MousePosition.Y)
        End If
    End Sub

    ''' <summary>
    ''' Same as the history grid, but for favourites with favOption. Both grids share the selected
    ''' field, and each menu reads the grid it belongs to.
    ''' </summary>
    Private Sub DataGridView2_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseDown
        DataGridView2.ClearSelection()
        If e.Button = MouseButtons.Right And e.RowIndex >= 0 Then
            selected = e.RowIndex
            DataGridView2.Rows(e.RowIndex).Selected = True
            favOption.Show(MousePosition.X, MousePosition.Y)
        End If
    End Sub


    Private Sub onlyCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onlyCheck.CheckedChanged
        symbol_setting()
    End Sub

    Private Sub strCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strCheck.CheckedChanged, digitstr.CheckedChanged
        symbol_setting()
    End Sub


    ''' <summary>
    ''' Saves the typed payee as a favourite, then selects it again in the rebound combo.
    ''' FindStringExact gives -1 when the name is missing, which leaves no item selected.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If paytoCB.Text <> "" Then
            Dim text As String = paytoCB.Text
            save_fav(paytoCB.Text)
            paytoCB.SelectedIndex = paytoCB.FindStringExact(text)

        Else
            MsgBox("Invalid payee name.")
        End If
    End Sub


    Private Sub ChartToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartToolStripMenuItem.Click, AnalysisReportToolStripMenuItem.Click
        analysisReport.Show()
    End Sub

    Private Sub SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SToolStripMenuItem.Click, ChequeLayoutToolStripMenuItem.Click
        prntsetting.Show()
    End Sub

    Private Sub AboutToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem2.Click, AboutToolStripMenuItem3.Click
        AboutBox1.Show()
    End Sub

    Private Sub AddNewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewToolStripMenuItem.Click, AddNewToolStripMenuItem1.Click
        Dim bank As String = ""
        ' InputBox returns an empty string on Cancel, so cancelling adds nothing.
        bank = InputBox("Please enter cheque book name/ bank name .", "Add new cheque book", "")
        If Not bank = "" Then

            add_bankcheque(bank)
        End If
    End Sub

    Private Sub Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete.Click
        ' The row to delete is the one last right-clicked in DataGridView1. It is removed through
        ' ds0 and written by remove_record with an adapter over the whole history_record table.
        If MsgBox("Do you wish delete selected record ? This action cannot be undone.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim cn As New SqlCeConnection
            Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
            Dim strsql As String = "SELECT * FROM history_record"
            Dim tablename As String = "history"
            cn.ConnectionString = constr
            cn.Open()
            Dim da As New SqlCeDataAdapter(strsql, cn)
            ' Deleting the grid row's DataRow marks it deleted in ds0; remove_record then writes
            ' that to the database. The row index comes from the last right-click.
            CType(DataGridView1.Rows(selected).DataBoundItem, DataRowView).Delete()
            remove_record(da, tablename)
            cn.Close()
            view_history()
        End If
    End Sub

    Private Sub addnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addnew.Click
        Dim bank As String = ""
        bank = InputBox("Please enter payee name.", "Add new favourite", "")
        If Not bank = "" Then
            save_fav(bank)
        End If
    End Sub


    ''' <summary>
    ''' Deletes the last right-clicked favourite by the same route as Delete_Click, through ds1 and
    ''' the "favourite" branch of remove_record.
    ''' </summary>
    Private Sub delfav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delfav.Click
        If MsgBox("Do you wish delete selected record ? This action cannot be undone.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim cn As New SqlCeConnection
            Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
            Dim strsql As String = "SELECT * FROM favourite"
            Dim tablename As String = "favourite"
            cn.ConnectionString = constr
            cn.Open()
            Dim da As New SqlCeDataAdapter(strsql, cn)
            ' Deleting the grid row's DataRow marks it deleted in ds1, which remove_record then
            ' writes out.
            CType(DataGridView2.Rows(selected).DataBoundItem, DataRowView).Delete()
            remove_record(da, tablename)
            cn.Close()
            view_fav()
        End If
    End Sub

#End Region

#Region "search"

    ''' <summary>
    ''' Looks for a case-insensitive substring match in one column of every row. Each match moves
    ''' the current cell, so after the loop the grid sits on the last match in row order. Only the
    ''' cell value is trimmed, not the search text.
    ''' </summary>
    Private Sub search_list(ByRef text As String, ByVal column As Integer, ByVal dtg As DataGridView)
        Dim itemstr As String
        Dim found As Boolean = False                                                                        'If Not found = false = notfound

        ' RowCount takes in all grid rows, so with an empty grid the loop does not run and the
        ' "not found" message shows.
        For index = 0 To dtg.RowCount - 1
            itemstr = dtg.Rows(index).Cells(column).Value.ToString.Trim.ToLower
            If itemstr.Contains(text.ToLower) Then
                dtg.CurrentCell = dtg.Rows(index).Cells(column)
                found = True
            End If
        Next

        If Not found Then
            MsgBox("No record was found.")
        End If
    End Sub



    Private Sub search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search.Click
        Dim searchtext As String = ""
        searchtext = InputBox("Please enter payee name to search.", "Search")
        If Not searchtext = "" Then
            ' Column 0 of the favourites grid holds the payee name.
            search_list(searchtext, 0, DataGridView2)

        End If
    End Sub

    Private Sub ChequeNoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChequeNoToolStripMenuItem.Click
        Dim searchtext As String = ""
        searchtext = InputBox("Please enter Cheque Number to search.", "Search")
        If Not searchtext = "" Then
            ' Column 0 of the history grid is searched as the cheque number, as in
            ' VoidToolStripMenuItem_Click and the payment-voucher handler.
            search_list(searchtext, 0, DataGridView1)

        End If
    End Sub

    Private Sub PayeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PayeeToolStripMenuItem.Click
        Dim searchtext As String = ""
        searchtext = InputBox("Please enter payee name to search.", "Search")
        If Not searchtext = "" Then
            search_list(searchtext, 1, DataGridView1)

        End If
    End Sub

    Private Sub AmountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmountToolStripMenuItem.Click
        Dim searchtext As String = ""
        searchtext = InputBox("Please enter amount to search.", "Search")
        If Not searchtext = "" Then
            search_list(searchtext, 2, DataGridView1)

        End If
    End Sub

    ''' <summary>
    ''' Flips the void flag of the history row whose cheque number is in column 0 of the
    ''' right-clicked row. A stored 1 becomes 0; anything else, including no matching row, becomes
    ''' 1.
    ''' </summary>
    Private Sub VoidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoidToolStripMenuItem.Click
        If MsgBox("Do you wish VOID/UNVOID selected record ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim cn As New SqlCeConnection
            Dim constr As String = "Data Source=|DataDirectory|\history_record_set.sdf"
            Dim strsql As String = ""
            Dim tablename As String = "history"
            cn.ConnectionString = constr
            Dim voidInt As Integer = 1

            cn.Open()

            strsql = "SELECT void FROM history_record WHERE cheNo= @cheNo "
            Dim comd As New SqlCeCommand(strsql, cn)
            comd.Parameters.AddWithValue("@cheNo", Convert.ToString(DataGridView1.Item(0, selected).Value))
            Dim Datareader As SqlCeDataReader = comd.ExecuteReader
            If Datareader.Read Then
                If Datareader(0) = 1 Then
                    voidInt = 0

                End If

            End If

            ' The update matches by cheque number, so every history row with that number gets the
            ' same value, whatever book it belongs to.
            strsql = "UPDATE history_record SET void= @void WHERE cheNo= @cheNo "

            Dim cmd As New SqlCeCommand(strsql, cn)
            cmd.Parameters.AddWithValue("@void", voidInt.ToString)
            cmd.Parameters.AddWithValue("@cheNo", Convert.ToString(DataGridView1.Item(0, selected).Value))

            cmd.ExecuteNonQuery()
            cn.Close()
            view_history()
        End If

    End Sub

#End Region

#Region "Function Sub"
    '====================================================================================================================
    '                                   Function sub
    '--------------------------------------------------------------------------------------------------------------------


    Private Function inputvalidate()
        ' Checks run in order amount, payee, cheque number; the first empty one shows its message
        ' and returns False. The amount check reads the words box, which stays empty for amounts
        ' of eleven digits or more.
        If amntTxt.Text = "" Then
            MsgBox("Amount cannot be empty.", , "Invalid Input")
            Return False
        End If
        If paytoCB.Text = "" Then
            MsgBox("Invalid Payee name.", MsgBoxStyle.OkCancel, "Invalid Input")
            Return False
        End If

        If CheNoTxt.Text = "" Then
            MsgBox("Cheque number cannot be empty.", , "Invalid Input")
            Return False

        End If

        Return True


    End Function

    Private Sub amntInDTxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles amntInDTxt.KeyPress
        ' Only the digits 0-9 and backspace (Chr(8)) are let through; setting Handled drops any
        ' other typed key.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub centInDTxt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles centInDTxt.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And Not e.KeyChar = Chr(8) Then
            e.Handled = True
        End If

    End Sub


    ''' <summary>
    ''' Previews the cheque after the same input checks, without saving it or using a cheque number.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If inputvalidate() = True Then
            printing("preview")
        End If
    End Sub

    ''' <summary>
    ''' Switching books reloads that book's history, resets the cheque-number box for it and
    ''' refreshes the settings. This also runs when view_bankcheque rebinds the combo.
    ''' </summary>
    Private Sub bankche_CB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bankche_CB.SelectedIndexChanged
        view_history()
        cheque_no_function(bankche_CB.Text, "")
        refreshsetting()
    End Sub


#End Region

    Private Sub pvoucherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pvoucherToolStripMenuItem.Click

        ' Cells 0 to 3 of the right-clicked row are read as number, payee, amount and date and
        ' handed to payvoucher through shared fields before it opens.
        pvpassNo = DataGridView1.Rows(selected).Cells(0).Value
        pvpassPayee = DataGridView1.Rows(selected).Cells(1).Value
        pvpassAmount = DataGridView1.Rows(selected).Cells(2).Value
        pvpassDate = DataGridView1.Rows(selected).Cells(3).Value
        payvoucher.Show()
    End Sub

    Private Sub PaymentVoucherReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentVoucherReportToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' A header click re-sorts the bound history grid, so strike_out is run again on the new row
    ''' order.
    ''' </summary>
    Private Sub DataGridView1_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.ColumnHeaderMouseClick
        strike_out()

    End Sub

    Private Sub MontlyReportToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MontlyReportToolStripMenuItem.Click, SummaryReportToolStripMenuItem.Click
        reportsum.Show()
    End Sub


    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim bank As String = ""
        bank = InputBox("Please enter cheque book name/ bank name .", "Add new cheque book", "")
        If Not bank = "" Then

            add_bankcheque(bank)
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        prntsetting.Show()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        reportsum.Show()

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        chequebooksetting.Show()
    End Sub

    ''' <summary>
    ''' "next" and "back" ask cheque_no_function to step the number; the other callers pass ""
    ''' instead.
    ''' </summary>
    Private Sub nextBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextBtn.Click
        cheque_no_function(bankche_CB.Text, "next")
    End Sub

    Private Sub prevBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prevBtn.Click
        cheque_no_function(bankche_CB.Text, "back")
    End Sub

    Private Sub RemoveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveToolStripMenuItem1.Click
        removechebook.ShowDialog()

    End Sub

    Private Sub CheckForUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdateToolStripMenuItem.Click

        updating.Show()


    End Sub


    ''' <summary>
    ''' While the left button is held, a SizeWE cursor set by the hover handler makes the drag
    ''' change the width so the right edge follows the cursor. Otherwise the form moves, keeping the
    ''' grab offset from toppanel_MouseDown.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove
        If Control.MouseButtons = MouseButtons.Left Then

            If Me.Cursor = Cursors.SizeWE Then
                Me.Width = MousePosition.X - Me.Location.X
            Else
                Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records where the cursor sits relative to the form's top-left corner. For example, a form at
    ''' (100, 50) grabbed at (130, 60) gives 30 and 10, so dragging to (230, 160) moves it to (200,
    ''' 150).
    ''' </summary>
    Private Sub toppanel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub


    Private Sub reportsum_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseHover, toppanel.MouseHover

        ' Screen cursor position is compared with the form's screen bounds: within 20 pixels of
        ' both the right and bottom edges gives the corner cursor, and so is tested first, before
        ' the single-edge bands.
        If MousePosition.Y >= Me.Location.Y + Me.Height - 20 And MousePosition.X >= Me.Location.X + Me.Width - 20 Then
            Me.Cursor = Cursors.SizeNWSE
        ElseIf MousePosition.X >= Me.Location.X + Me.Width - 20 Then
            Me.Cursor = Cursors.SizeWE
        ElseIf MousePosition.Y >= Me.Location.Y + Me.Height - 20 Then
            Me.Cursor = Cursors.SizeNS
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub reportsum_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.Cursor = Cursors.Default

    End Sub

End Class
