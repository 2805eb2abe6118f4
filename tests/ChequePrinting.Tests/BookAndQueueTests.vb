''' <summary>
''' Drives the main window and its child windows end to end, checking cheque books and the print
''' queue against the printq, bankche and history_record tables. Each test runs inside Ui.Run, seeds
''' books, cheques or queue rows through the Ui helpers, clicks buttons, and then checks both the
''' controls and the tables. Replies to prompts, and scripted actions for windows that a click
''' opens, are queued with Ui.Answer before the click that raises them, in the order they are asked.
''' BookSetting is shared by the set-up tests and returns the set-up window opened for a seeded
''' book.
''' </summary>
Public Class BookAndQueueTests

    <Fact>
    Public Sub SavedToTheQueueThenListedSelectedPrintedAndDeletedInTheQueueWindow()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000150")
                Dim form As mainmenu = Ui.MainWindow()
                form.paytoCB.Text = "Alice"
                ' With 1250 dollars, 50 cents and digitstr checked, the queued row is expected to
                ' hold the amount in words in t3 and ***1,250.50*** in t4.
                Ui.Type(form.amntInDTxt, "1250")
                Ui.Type(form.centInDTxt, "50")
                form.digitstr.Checked = True
                form.svprintQ.PerformClick()
                ' Bob's cheque is saved without typing a number, so it takes the next one, 000102,
                ' which the later paper prompt for No. 000102 depends on.
                form.paytoCB.Text = "Bob"
                Ui.Type(form.amntInDTxt, "7")
                form.svprintQ.PerformClick()

                ' Saving to the queue also writes history_record, so the two saves give two queue
                ' rows, two history rows and a counter of 2.
                Assert.Equal("2", form.QcountL.Text)
                Dim queued As DataRow = Ui.Sql("SELECT * FROM printq WHERE cheNo = '000101'").Rows(0)
                Assert.Equal("Alice", queued("t1"))
                Assert.Equal("One Thousand Two Hundred Fifty Dollars And Fifty Cents ", queued("t3"))
                Assert.Equal("***1,250.50***", queued("t4"))
                Assert.Equal(2, Ui.Sql("SELECT * FROM history_record").Rows.Count)

                Dim listed As Integer
                ' The queue window's actions are queued first and run when ToolStripButton7 opens
                ' it. The row count is captured inside because the window is closed afterwards.
                Ui.Answer(Ui.Window(Of printque)(
                    Sub(queue)
                        listed = queue.DataGridView1.Rows.Count
                        queue.Button1.PerformClick()
                        ' Printing asks for each queued cheque's paper by number, then Button2
                        ' deletes the rows, which leaves printq empty and the counter blank.
                        queue.generateBTN.PerformClick()
                        queue.Button2.PerformClick()
                        queue.Close()
                    End Sub))
                form.ToolStripButton7.PerformClick()

                Assert.Equal(2, listed)
                Assert.Contains("Please insert Cheque paper No. 000101", Ui.Messages)
                Assert.Contains("Please insert Cheque paper No. 000102", Ui.Messages)
                Assert.Equal(0, Ui.Sql("SELECT * FROM printq").Rows.Count)
                Assert.Equal("", form.QcountL.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAQueuedChequeKeepsAnotherBooksChequeOfTheSameNumber()
        Ui.Run(
            Sub()
                ' Both rows share cheque number 000101 and differ only by book, so the deletion
                ' has to match the book as well as the number.
                Ui.Sql("INSERT INTO printq (cheNo, payee, chebook) VALUES ('000101', 'Alice', 'Book A')")
                Ui.Sql("INSERT INTO printq (cheNo, payee, chebook) VALUES ('000101', 'Bob', 'Book B')")
                Dim form As mainmenu = Ui.MainWindow()
                Ui.Answer(Ui.Window(Of printque)(
                    Sub(queue)
                        For Each row As DataGridViewRow In queue.DataGridView1.Rows
                            ' Column 0 is the tick box and column 1 holds the book name, so only
                            ' Book A's row is ticked.
                            row.Cells(0).Value = (row.Cells(1).Value = "Book A")
                        Next
                        queue.Button2.PerformClick()
                        queue.Close()
                    End Sub))
                form.ToolStripButton7.PerformClick()

                Assert.Equal({"Bob"}, Ui.Column("SELECT payee FROM printq"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddingABookAsksItsNameThenSetsItUp()
        Ui.Run(
            Sub()
                Dim form As mainmenu = Ui.MainWindow()
                ' The first queued answer is the name that ToolStripButton4 asks for; the set-up
                ' window then turns numbering on from 000201 to 000250.
                Ui.Answer("Bank B", Ui.Window(Of chequebooksetting)(
                    Sub(setting)
                        setting.autoInc.Checked = True
                        setting.nextNo.Text = "000201"
                        setting.lastNo.Text = "000250"
                        setting.svBtn.PerformClick()
                    End Sub))
                form.ToolStripButton4.PerformClick()

                Dim book As DataRow = Ui.Sql("SELECT * FROM bankche").Rows(0)
                ' A new book gets the default profile, and the main window switches to it and
                ' shows its next number.
                Assert.Equal({"Bank B", "default", "000201", "000250"}, book.ItemArray)
                Assert.Equal("Bank B", form.bankche_CB.Text)
                Assert.Equal("000201", form.CheNoTxt.Text)

                ' Asking for the same name again is refused with a message instead of adding a
                ' second row.
                Ui.Answer("Bank B")
                form.ToolStripButton4.PerformClick()
                Assert.Contains("Cheque book already existed, please enter different name. ", Ui.Messages)
            End Sub)
    End Sub

    ''' <summary>
    ''' Book A, numbered 000101 to 000150, open in the set-up window from the main window.
    ''' </summary>
    Private Shared Function BookSetting() As chequebooksetting
        Ui.AddBook("Book A", "000101", "000150")
        ' ToolStripMenuItem1 shows the default set-up window instance, which is the one this
        ' function returns.
        Ui.MainWindow().ToolStripMenuItem1.PerformClick()
        Return Cheque_Printing__prototype.My.MyProject.Forms.chequebooksetting
    End Function

    <Fact>
    Public Sub SettingUpABookWithoutARangeTurnsNumberingOff()
        Ui.Run(
            Sub()
                Dim setting As chequebooksetting = BookSetting()
                ' Answering No to the warning keeps the window open and the book unchanged.
                Ui.Answer("Yes", "No")
                setting.autoInc.Checked = False
                setting.svBtn.PerformClick()
                Assert.True(setting.Visible)
                Assert.Equal({"Book A", "default", "000101", "000150"}, Ui.Sql("SELECT * FROM bankche").Rows(0).ItemArray)

                Ui.Answer("Yes")
                setting.svBtn.PerformClick()

                Assert.Contains("You are not setting up your cheque cheque number. This will disable cheque number auto increment, Do you wish to continue? ", Ui.Messages)
                ' Once the warning is accepted, both numbers are stored as 0, which marks a book
                ' without numbering.
                Assert.Equal({"Book A", "default", "0", "0"}, Ui.Sql("SELECT * FROM bankche").Rows(0).ItemArray)
            End Sub)
    End Sub

    <Fact>
    Public Sub ABlankChequeNumberIsRefused()
        Ui.Run(
            Sub()
                Dim setting As chequebooksetting = BookSetting()
                ' An empty next number is refused before anything is written, so the book keeps
                ' its range of 000101 to 000150.
                setting.nextNo.Text = ""
                setting.svBtn.PerformClick()

                Assert.Contains("Invalid cheque Number.", Ui.Messages)
                Assert.Equal({"Book A", "default", "000101", "000150"}, Ui.Sql("SELECT * FROM bankche").Rows(0).ItemArray)
            End Sub)
    End Sub

    <Fact>
    Public Sub NextAndPreviousSkipUsedNumbersAndStopAtTheBooksFirstNumber()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000110")
                Ui.AddCheque("000101", "Zed", 1D, "Book A")
                Ui.AddCheque("000103", "Zed", 1D, "Book A")
                Dim form As mainmenu = Ui.MainWindow()
                ' 000101 is already used, so the main window opens on the first free number,
                ' 000102.
                Assert.Equal("000102", form.CheNoTxt.Text)

                form.nextBtn.PerformClick()
                ' Next passes over the used 000103 and lands on 000104.
                Assert.Equal("000104", form.CheNoTxt.Text)
                form.prevBtn.PerformClick()
                Assert.Equal("000102", form.CheNoTxt.Text)
                ' Below 000102 the book only has the used 000101, so Previous stays on 000102 and
                ' shows the message.
                form.prevBtn.PerformClick()
                Assert.Equal("000102", form.CheNoTxt.Text)
                Assert.Contains("No more available page.", Ui.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheEndOfABookOffersToRenewIt()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000102")
                Ui.AddCheque("000101", "Zed", 1D, "Book A")
                Ui.AddCheque("000102", "Zed", 1D, "Book A")
                ' Both numbers in this two-cheque book are used, so opening the main window asks
                ' whether to renew; answering No leaves the last number showing.
                Ui.Answer("No")
                Dim form As mainmenu = Ui.MainWindow()
                Assert.Contains("No more available page. Do you wish to renew your cheque book now ? ", Ui.Messages)
                Assert.Equal("000102", form.CheNoTxt.Text)

                Ui.Answer("Yes", Ui.Window(Of chequebooksetting)(
                    Sub(setting)
                        setting.nextNo.Text = "000103"
                        setting.lastNo.Text = "000150"
                        setting.svBtn.PerformClick()
                    End Sub))
                ' Next at the end of the book asks again. Answering Yes opens the set-up window,
                ' which extends the book from 000103 to 000150, and Pump lets the main window
                ' refresh before the check.
                form.nextBtn.PerformClick()
                Ui.Pump()
                Assert.Equal("000103", form.CheNoTxt.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RemovingABookKeepsItsChequesAsDeleted()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000150")
                Ui.AddBook("Book B", "000201", "000250")
                Ui.AddCheque("000101", "Zed", 1D, "Book A")
                Dim form As mainmenu = Ui.MainWindow()
                Ui.Answer(Ui.Window(Of removechebook)(
                    Sub(remove)
                        ' The book is picked in the removal window, then Button1's confirmation is
                        ' met by the queued Yes.
                        remove.chebookCB.SelectedIndex = remove.chebookCB.FindStringExact("Book A")
                        remove.Button1.PerformClick()
                    End Sub), "Yes")
                form.RemoveToolStripMenuItem1.PerformClick()

                Assert.Equal({"Book B"}, Ui.Column("SELECT cheBook FROM bankche"))
                ' The cheque stays in history with " [Deleted] " and a trailing space appended to
                ' its book name, and DataGridView3 lists it.
                Assert.Equal("Book A [Deleted] ", Ui.Sql("SELECT cheBook FROM history_record").Rows(0)(0))
                Assert.Equal("000101", form.DataGridView3.Rows(0).Cells(0).Value)
            End Sub)
    End Sub

End Class
