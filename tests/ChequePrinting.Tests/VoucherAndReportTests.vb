''' <summary>
''' Tests the payment voucher window and the two report windows reached from mainmenu, on data
''' seeded with Ui.AddBook and Ui.AddCheque. The voucher test carries one cheque from the history
''' grid's menu into payvoucher and adds items up to the cheque amount. It then saves, lists, shows
''' and deletes the voucher, checking the pvrecord, pvdt and pvnote tables along the way. The report
''' tests set filters on reportsum and analysisReport, generate the report, and read
''' ReportViewer1.Text, which is expected to name the report file and list its parameters and rows
''' with fields joined by " | ".
''' </summary>
Public Class VoucherAndReportTests

    <Fact>
    Public Sub AVoucherTakesItemsAndTheRemainderAndIsSavedListedViewedAndDeleted()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000150")
                Ui.AddCheque("000101", "Alice", 1000D, "Book A", "2026-12-01")
                Dim menu As mainmenu = Ui.MainWindow()
                ' Right-clicking row 0 picks the cheque that the voucher menu item is expected to
                ' carry into payvoucher.
                Ui.RightClick(menu.DataGridView1, 0)
                menu.pvoucherToolStripMenuItem.PerformClick()
                Dim v As payvoucher = Cheque_Printing__prototype.My.MyProject.Forms.payvoucher
                Ui.Pump()
                ' The amount and the voucher ID both read 1000; later queries find the voucher by
                ' pvID 1000.
                Assert.Equal({"000101", "Alice", "1000", "1000"}, {v.cheNoText.Text, v.chePayeeText.Text, v.cheAmntText.Text, v.voucherID.Text})

                v.invoNotxt.Text = "INV-1"
                v.itemText.Text = "Paper"
                v.amntText.Text = "300"
                v.Button1.PerformClick()
                ' Ticking the box is expected to add a row for the undeclared remainder: 1000 less
                ' the 300 item leaves 700, shown in N2 format.
                v.nonDeclarechkbox.Checked = True
                Assert.Equal({"N/A", "Unspecific amount", 700D.ToString("N2")}, v.DataGridView1.Rows(1).Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray())
                v.amntText.Text = "800"
                v.Button1.PerformClick()
                ' A further 800 would make 300 + 800 = 1100 against a 1000 cheque, so the item is
                ' refused and the grid keeps its two rows.
                Assert.Equal("Incorrect amount, Total declare amount more than cheque amount", Ui.Messages.Last())
                Assert.Equal(2, v.DataGridView1.Rows.Count)

                v.titleTxt.Text = "Office"
                v.noteTxt.Text = "December"
                ' Yes confirms the save, after which the voucher is expected in all three tables
                ' and in the report viewer.
                Ui.Answer("Yes")
                v.Button3.PerformClick()

                Assert.Equal({"000101", "1000", "1000", Date.Today.ToString("dd/MM/yy"), "Alice"}, Ui.Sql("SELECT * FROM pvrecord").Rows(0).ItemArray)
                ' Ordering by descID keeps the declared item ahead of the remainder row.
                Assert.Equal({"Paper", "Unspecific amount"}, Ui.Column("SELECT [desc] FROM pvdt WHERE pvID = '1000' ORDER BY descID"))
                Assert.Equal({"1000", "Office", "December"}, Ui.Sql("SELECT pvID, noteT, note FROM pvnote").Rows(0).ItemArray)
                Assert.Contains("Report: Report1.rdlc", v.ReportViewer1.Text)
                Assert.Contains("voucherNo = 1000", v.ReportViewer1.Text)
                Assert.Contains("1000 | Paper | 300.00 |", v.ReportViewer1.Text)
                Assert.Equal(1, v.pv_list_dg.Rows.Count)

                ' The grid is cleared so that the two rows seen next can only come from loading
                ' the saved voucher.
                v.DataGridView1.Rows.Clear()
                ' showList is a label that serves as a button, so Ui.Click raises its Click
                ' directly.
                Ui.Click(v.showList)
                v.shwbtn.PerformClick()
                Assert.Equal("Created on :", v.created_label.Text)
                Assert.Equal(2, v.DataGridView1.Rows.Count)

                Ui.RightClick(v.pv_list_dg, 0)
                Ui.Answer("Yes")
                ' After Yes, deletion is expected to remove the voucher from all three tables and
                ' from the list grid.
                v.delete.PerformClick()
                Assert.Empty(Ui.Column("SELECT pvID FROM pvrecord"))
                Assert.Empty(Ui.Column("SELECT pvID FROM pvdt"))
                Assert.Empty(Ui.Column("SELECT pvID FROM pvnote"))
                Assert.Equal(0, v.pv_list_dg.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheVoucherButtonNeedsAChosenCheque()
        Ui.Run(
            Sub()
                Dim menu As mainmenu = Ui.MainWindow()
                menu.ToolStripButton2.PerformClick()
                ' With no cheque chosen, the refusal is the only dialog.
                Assert.Equal({"No selected data"}, Ui.Messages.ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub TheSummaryReportShowsTheChequesThatItsFiltersSelect()
        Ui.Run(
            Sub()
                Ui.AddCheque("000101", "Alice", 10D, "Book A", "2026-12-01")
                Ui.AddCheque("000102", "Bob", 20D, "Book A", "2026-11-15")
                Ui.AddCheque("000103", "Alice", 30D, "Book B", "2026-12-05")
                ' This cheque is void, so it can appear only once voidc is checked.
                Ui.AddCheque("000104", "Alice", 40D, "Book A", "2026-12-02", "1")
                Ui.AddBook("Book A", "0", "0")
                Ui.AddBook("Book B", "0", "0")
                Dim menu As mainmenu = Ui.MainWindow()
                menu.ToolStripButton1.PerformClick()
                Dim r As reportsum = Cheque_Printing__prototype.My.MyProject.Forms.reportsum
                r.byAccCB.SelectedIndex = r.byAccCB.FindStringExact("Book A")
                r.alltime.Checked = False
                r.chequeD.Checked = True
                r.dateFrom.Value = New Date(2026, 12, 1)
                r.dateTo.Value = New Date(2026, 12, 31)
                ' Only 000101 fits Book A and the date range: 000102 is dated before dateFrom,
                ' 000103 is in Book B and 000104 is void.
                r.genBtn.PerformClick()

                Dim shown As String = r.ReportViewer1.Text
                Assert.Contains("Report: Report2.rdlc", shown)
                Assert.Contains("chequebook = Book A", shown)
                Assert.Contains("from = 01/12/2026", shown)
                Assert.Contains("000101 | Alice", shown)
                Assert.DoesNotContain("000102", shown)
                Assert.DoesNotContain("000103", shown)
                Assert.DoesNotContain("000104", shown)

                r.voidc.Checked = True
                ' Index 0 is expected to drop the book filter, so with voids included and payee
                ' Alice, Book B's 000103 and the void 000104 appear, while Bob's 000102 stays out.
                r.byAccCB.SelectedIndex = 0
                r.byPayeeCB.SelectedIndex = r.byPayeeCB.FindStringExact("Alice")
                r.genBtn.PerformClick()
                shown = r.ReportViewer1.Text
                Assert.Contains("000103 | Alice", shown)
                Assert.Contains("000104 | Alice", shown)
                Assert.DoesNotContain("000102", shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheAnalysisReportChartsTheChosenChequesByKindAndMode()
        Ui.Run(
            Sub()
                Ui.AddCheque("000101", "Alice", 10D, "Book A", "2026-12-01")
                Ui.AddCheque("000102", "Bob", 20D, "Book A", "2026-11-15")
                Ui.AddCheque("000103", "Alice", 30D, "Book B", "2026-12-05")
                Ui.AddBook("Book A", "0", "0")
                Dim menu As mainmenu = Ui.MainWindow()
                menu.ToolStripButton3.PerformClick()
                Dim a As analysisReport = Cheque_Printing__prototype.My.MyProject.Forms.analysisReport
                ' With all time checked, the date range no longer limits the cheques.
                a.alltimechk.Checked = True
                a.searchPayeeCB.SelectedIndex = a.searchPayeeCB.FindStringExact("Alice")
                ' These indexes are expected to give bar_report.rdlc sorted as Bar Report,
                ' counting each of Alice's cheques once.
                a.chartFormCB.SelectedIndex = 1
                a.Type.SelectedIndex = 2
                a.generateBTN.PerformClick()

                Dim shown As String = a.ReportViewer1.Text
                Assert.Contains("Report: bar_report.rdlc", shown)
                Assert.Contains("sortby = Bar Report ", shown)
                Assert.Contains("000101 | Alice | 1 |", shown)
                Assert.Contains("000103 | Alice | 1 |", shown)
                Assert.DoesNotContain("Bob", shown)

                ' Type index 1 with Book A is expected to chart amounts instead: 000101 is
                ' labelled with number and payee, its value is 10, and Book B's 000103 is left
                ' out.
                a.Type.SelectedIndex = 1
                a.chebookCB.SelectedIndex = a.chebookCB.FindStringExact("Book A")
                a.generateBTN.PerformClick()
                shown = a.ReportViewer1.Text
                Assert.Contains("000101 | 000101 - Alice | 10 |", shown)
                Assert.DoesNotContain("000103", shown)
            End Sub)
    End Sub

End Class
