''' <summary>
''' Drives the main window (mainmenu) in Ui.Run, on a fresh database seeded through Ui.AddBook,
''' Ui.AddCheque and raw SQL. The tests check what the window shows at start, the amount in words
''' built as digits are typed, the print preview, and the history row written by Save and Print.
''' Amounts are typed through Ui.Type so the boxes' KeyUp handlers rebuild amntTxt as they would for
''' a user. Dialogs are answered from Ui.Answer's queue and their texts checked in Ui.Messages. One
''' test reads back the PDF that a real print leaves in the PRINTED_PDFS folder.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' The payee goes straight into the combo box's Text, while whole and cents are typed so their
    ''' KeyUp handlers reword amntTxt after each.
    ''' </summary>
    Private Shared Sub FillCheque(ByVal main As mainmenu, ByVal payee As String, ByVal whole As String, ByVal cents As String)
        main.paytoCB.Text = payee
        Ui.Type(main.amntInDTxt, whole)
        Ui.Type(main.centInDTxt, cents)
    End Sub

    <Fact>
    Public Sub StartShowsBooksHistoryFavouritesDeletedQueueAndProfile()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000150")
                Ui.AddCheque("000101", "Alice", 12.5D, "Book A")
                Ui.AddCheque("000007", "Bob", 3D, "Old [Deleted] ")
                Ui.Sql("INSERT INTO favourite VALUES ('Carol')")
                ' A single queued print job, which QcountL is expected to count as 1.
                Ui.Sql("INSERT INTO printq VALUES ('000102', 'Dan', '5', '01/12/2026', 'Book A', '01/12/2026', 'Dan', 'd', 'Five', '5.00')")

                Dim form As mainmenu = Ui.MainWindow()

                Assert.Equal("Book A", form.bankche_CB.Text)
                ' Bob's cheque belongs to a book marked [Deleted], so the history grid holds only
                ' Alice's row and Bob is expected in DataGridView3 instead.
                Assert.Equal(1, form.DataGridView1.Rows.Count)
                Assert.Equal("Alice", form.DataGridView1.Rows(0).Cells(1).Value)
                Assert.Equal("Carol", form.DataGridView2.Rows(0).Cells(0).Value)
                Assert.Equal("Bob", form.DataGridView3.Rows(0).Cells(1).Value)
                Assert.Equal("1", form.QcountL.Text)
                Assert.Equal("default", form.profileLBL.Text)
                ' Book A's first number, 000101, is already in history, and the window is expected
                ' to offer 000102.
                Assert.Equal("000102", form.CheNoTxt.Text)
                Assert.True(Cheque_Printing__prototype.My.MyProject.Forms.popad.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AmountInWordsFollowsTheDigitsCurrenciesAndMarkers()
        Ui.Run(
            Sub()
                Dim form As mainmenu = Ui.MainWindow()
                FillCheque(form, "Alice", "1250", "50")
                ' 1250 and 50 give these words with a trailing space; the later assertions keep
                ' that exact spacing.
                Assert.Equal("One Thousand Two Hundred Fifty Dollars And Fifty Cents ", form.amntTxt.Text)

                form.strCheck.Checked = True
                form.onlyCheck.Checked = True
                ' Ticking the two boxes is expected to rewrite amntTxt at once, wrapping the words
                ' in *** and adding Only before the closing ***.
                Assert.Equal("***One Thousand Two Hundred Fifty Dollars And Fifty Cents Only ***", form.amntTxt.Text)

                form.currencyCB.SelectedIndex = form.currencyCB.Items.IndexOf("CUSTOM")
                form.curText.Text = "Baht"
                form.subcurrencyCB.SelectedIndex = form.subcurrencyCB.Items.IndexOf("-NONE-")
                ' Cents are typed again so the KeyUp handler rewords the amount with curText as
                ' the currency and no sub-currency name, giving Baht and a bare Fifty.
                Ui.Type(form.centInDTxt, "50")
                Assert.Equal("***One Thousand Two Hundred Fifty Baht And Fifty Only ***", form.amntTxt.Text)
                ' Choosing CUSTOM is expected to show curText.
                Assert.True(form.curText.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' The cases run from one to seven digits and include empty places: 305 has no tens, 120019
    ''' ends in a teen after a zero hundreds, and 2005000 and 2000000 leave out the empty thousand
    ''' or unit groups.
    ''' </summary>
    <Theory>
    <InlineData("7", "Seven Dollars ")>
    <InlineData("40", "Forty Dollars ")>
    <InlineData("305", "Three Hundred Five Dollars ")>
    <InlineData("7000", "Seven Thousand Dollars ")>
    <InlineData("120019", "One Hundred Twenty Thousand Nineteen Dollars ")>
    <InlineData("2005000", "Two Million Five Thousand Dollars ")>
    <InlineData("2000000", "Two Million Dollars ")>
    Public Sub AmountInWordsAcrossTheDigitCounts(ByVal digits As String, ByVal words As String)
        Ui.Run(
            Sub()
                Dim form As mainmenu = Ui.MainWindow()
                Ui.Type(form.amntInDTxt, digits)
                Assert.Equal(words, form.amntTxt.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ElevenDigitsAreLeftToBeWrittenByHand()
        Ui.Run(
            Sub()
                Dim form As mainmenu = Ui.MainWindow()
                ' Eleven digits are more than the wording takes, so a warning is expected and
                ' amntTxt stays empty.
                Ui.Type(form.amntInDTxt, "12345678901")
                Assert.Contains("Amount More than thousand million should enter manually.", Ui.Messages)
                Assert.Equal("", form.amntTxt.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub PreviewDrawsTheChequeWithTheActiveProfile()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000150")
                Dim form As mainmenu = Ui.MainWindow()
                FillCheque(form, "Alice", "1250", "50")
                form.Button4.PerformClick()

                ' The preview's Document is cast to PCPrint to read the strings it will draw:
                ' payee, date, words and the amount in figures.
                Dim cheque As PCPrint = CType(form.PrintPreviewControl1.Document, PCPrint)
                Assert.Equal("Alice", cheque.TextToPrint)
                Assert.Equal("One Thousand Two Hundred Fifty Dollars And Fifty Cents ", cheque.TextToPrint3)
                ' 1250 and 50 are expected as 1,250.50, with a thousands separator and two
                ' decimals.
                Assert.Equal("1,250.50", cheque.TextToPrint4)
                ' Every character of the dd/MM/yyyy date, the slashes included, is expected with a
                ' single space between it and the next.
                Assert.Equal(String.Join(" ", form.CheDate.Value.ToString("dd/MM/yyyy").Select(Function(c) c.ToString())), cheque.TextToPrint2)
                ' AddBook gives the book the default profile, whose paper height is expected to be
                ' 700.
                Assert.Equal(700, cheque.DefaultPageSettings.PaperSize.Height)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAndPrintRecordsTheChequeClearsTheFieldsAndMovesToTheNextNumber()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000150")
                Dim form As mainmenu = Ui.MainWindow()
                FillCheque(form, "Alice", "1250", "50")
                ' Cancel answers the dialog that Save and Print raises, which Messages records as
                ' Print; the history row is expected all the same.
                Ui.Answer("Cancel")
                form.saveprintbtn.PerformClick()

                Dim row As DataRow = Ui.Sql("SELECT * FROM history_record").Rows(0)
                Assert.Equal("000101", row("cheNo"))
                Assert.Equal("Alice", row("payto"))
                ' The amount is stored as the decimal 1250.5, built from the whole and cents
                ' boxes.
                Assert.Equal(1250.5D, row("amnt"))
                Assert.Equal(form.CheDate.Value.Date, row("date"))
                Assert.Equal("Book A", row("cheBook"))
                ' The string 0 is also what AddCheque writes by default for a cheque that is not
                ' void.
                Assert.Equal("0", row("void"))
                Assert.Equal(Date.Today, row("c_date"))
                Assert.Contains("Print", Ui.Messages)
                ' After 000101 is saved the window is expected to offer 000102 and clear amount
                ' and payee.
                Assert.Equal("000102", form.CheNoTxt.Text)
                Assert.Equal("", form.amntInDTxt.Text)
                Assert.Equal("", form.paytoCB.Text)
                Assert.Equal(1, form.DataGridView1.Rows.Count)
                ' The next cheque is worded without the saved cheque's cents.
                Ui.Type(form.amntInDTxt, "800")
                Assert.Equal("Eight Hundred Dollars ", form.amntTxt.Text)
            End Sub)
    End Sub

    ' The default profile takes the words on two lines; one of three short continuation lines
    ' puts "***" alone on the third.
    <Theory>
    <InlineData(2, 450, "Only ***")>
    <InlineData(3, 40, "Only|***")>
    Public Sub APrintedChequeKeepsEachLineOfTheAmountInWordsWhole(ByVal lines As Integer, ByVal length As Integer, ByVal rest As String)
        ' The printer's stand-in writes each printed cheque as a PDF into this folder (tests/run.sh).
        Dim folder As String = Environment.GetEnvironmentVariable("PRINTED_PDFS")
        ' Files already present are listed so the loop below picks only the PDF from this print; a
        ' missing folder counts as no files.
        Dim before As String() = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf"), {})
        Ui.Run(
            Sub()
                ' With no WHERE clause every profile row takes the case's values, the default
                ' profile used by AddBook's book included.
                Ui.Sql("UPDATE settingprofile SET line = @p0, NlineL = @p1", lines, length)
                Ui.AddBook("Book A", "100001", "100050")
                Dim form As mainmenu = Ui.MainWindow()
                FillCheque(form, "Tan Ah Kow Enterprise", "1234", "50")
                form.strCheck.Checked = True
                form.onlyCheck.Checked = True
                ' OK is queued for the print dialog so this cheque really prints, unlike the
                ' Cancel in the save test.
                Ui.Answer("OK")
                form.saveprintbtn.PerformClick()
            End Sub)

        Dim text As String = ""
        ' The new PDF is polled for every half second for at most 60 seconds; if none appears,
        ' text stays empty and the assertion below fails.
        Dim limit As DateTime = DateTime.Now.AddSeconds(60)
        Do Until text <> "" OrElse DateTime.Now > limit
            Thread.Sleep(500)
            Dim printed As String = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Except(before).FirstOrDefault(), Nothing)
            If printed Is Nothing Then Continue Do
            ' pdftotext with - as its output writes the text to standard output, which is read to
            ' the end before waiting so a full pipe cannot stall the tool.
            Dim pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & printed & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            text = pdftotext.StandardOutput.ReadToEnd()
            pdftotext.WaitForExit()
        Loop
        ' Lines are trimmed, blank ones dropped and the rest joined with |, so the expected text
        ' can mark line breaks: Only|*** means Only ends one line and *** stands alone on the
        ' next.
        Dim shown As String = String.Join("|", text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Trim()))
        ' The | on both ends requires the words and the rest to be whole lines, not parts of
        ' longer ones.
        Assert.Contains("|***One Thousand Two Hundred Thirty Four Dollars And Fifty Cents|" & rest & "|", shown)
    End Sub

    ''' <summary>
    ''' Each case leaves one thing wrong: the amount is empty, the cheque number is empty, or the
    ''' number is 000100, which the seeded history row already uses.
    ''' </summary>
    <Theory>
    <InlineData("", "1250", "000101", "Amount cannot be empty.")>
    <InlineData("Alice", "1250", "", "Cheque number cannot be empty.")>
    <InlineData("Alice", "1250", "000100", "This cheque number already exist, please choose next cheque number.")>
    Public Sub SaveRefusesAnIncompleteChequeOrAUsedNumber(ByVal payee As String, ByVal amount As String, ByVal number As String, ByVal message As String)
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000100", "000150")
                Ui.AddCheque("000100", "Zed", 1D, "Book A")
                Dim form As mainmenu = Ui.MainWindow()
                ' An empty payee marks the empty-amount case: only the amount box is typed, with
                ' nothing.
                If payee = "" Then Ui.Type(form.amntInDTxt, "") Else FillCheque(form, payee, amount, "00")
                form.CheNoTxt.Text = number
                form.saveprintbtn.PerformClick()

                Assert.Equal(message, Ui.Messages(0))
                ' The count stays at the one seeded row, so nothing was saved.
                Assert.Equal(1, Ui.Sql("SELECT * FROM history_record").Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyPayee()
        Ui.Run(
            Sub()
                Ui.AddBook("Book A", "000101", "000150")
                Dim form As mainmenu = Ui.MainWindow()
                FillCheque(form, "", "1250", "00")
                form.saveprintbtn.PerformClick()

                Assert.Equal("Invalid Payee name.", Ui.Messages(0))
                ' Zero rows shows that the refusal came before anything was written.
                Assert.Equal(0, Ui.Sql("SELECT * FROM history_record").Rows.Count)
            End Sub)
    End Sub

End Class
