' Runs the main cheque form: on load it fills the form's datasets, restores the currency choices,
' gives the preview an empty 700 by 300 cheque and applies the saved print profile.
' Setprintprofile copies one settingprofile row from the local SQL CE database into My.Settings,
' and printing reads those settings later to lay out and print the cheque. The converter methods
' turn digit strings into English words. convertshow joins two word strings held by the form with
' the chosen currency names into amntTxt, and symbol_setting then adds the markers.
' cheque_no_function moves the cheque number through the book's range, skipping numbers already in
' history_record, and save_history records the cheque that was written.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class mainmenu
    Inherits System.Windows.Forms.Form

    Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        popad.Show()
        subcurText.Hide()
        curText.Hide()
        ' Both tables must be filled before the view_ calls at the end read the dataset.
        Me.FavouriteTableAdapter.Fill(Me.History_record_setDataSet1.favourite)
        Me.History_recordTableAdapter.Fill(Me.History_record_setDataSet1.history_record)
        ' The saved indexes must lie within the combo boxes' item lists, or setting SelectedIndex
        ' throws.
        currencyCB.SelectedIndex = My.Settings.currency
        subcurrencyCB.SelectedIndex = My.Settings.subcurrency
        ' Until printing replaces it, the preview shows an empty PCPrint on a 700 by 300 page, in
        ' hundredths of an inch.
        Dim p As New PCPrint
        PrintPreviewControl1.Document = p

        PrintPreviewControl1.Document.DefaultPageSettings.Landscape = False
        PrintPreviewControl1.Document.DefaultPageSettings.PaperSize = New Printing.PaperSize("cheque", 700, 300)
        ' The label is also set here, because Setprintprofile sets it only when it finds the
        ' profile row.
        Setprintprofile(My.Settings.profile)
        profileLBL.Text = My.Settings.profile

        view_history()
        view_bankcheque()
        view_fav()
        view_deleted()
        queue_count()
    End Sub

    ''' <summary>
    ''' Reads the font text that Setprintprofile takes from the settingprofile table, using the Font
    ''' type converter; fontToString gives the text form it reads back.
    ''' </summary>
    Private Function stringToFont(ByVal str As String) As Font
        'StringToFont converts a String back to a Font.
        Dim tc As System.ComponentModel.TypeConverter
        tc = System.ComponentModel.TypeDescriptor.GetConverter(GetType(Font))
        StringToFont = CType(tc.ConvertFromString(str), Font)
        tc = Nothing
    End Function

    ''' <summary>
    ''' With no As clause the result is an Object that holds the converter's text for the font.
    ''' </summary>
    Private Function fontToString(font As Font)
        Dim tc As System.ComponentModel.TypeConverter
        tc = System.ComponentModel.TypeDescriptor.GetConverter(GetType(Font))
        fontToString = tc.ConvertToString(font)
        tc = Nothing
    End Function

    ''' <summary>
    ''' When preview is the string "preview", only the preview control and dialog are refreshed; any
    ''' other value also opens the print dialog and prints if the user presses OK.
    ''' </summary>
    Public Sub printing(ByRef preview As Object)
        Dim Priew As New PCPrint

        Dim cnt = 0
        Dim newprintate As String
        Dim subvar As String
        ' The whole and cent boxes are joined before parsing, cents padded to two digits, so a
        ' non-numeric box makes Double.Parse throw.
        Dim money As String = amntInDTxt.Text + "." + centInDTxt.Text.PadLeft(2, "0"c)
        ' For example, "12" and "5" become "12.05", which parses to 12.05.
        Dim moneynum As Double = Double.Parse(money)

        Priew.PrinterFont = My.Settings.font
        Priew.DefaultPageSettings.Margins.Left = 0
        Priew.DefaultPageSettings.Margins.Right = 0
        Priew.DefaultPageSettings.Margins.Top = 0
        Priew.DefaultPageSettings.Margins.Bottom = 0


        ' Standard format adds group separators and two decimals under the current culture, so
        ' 1234.5 becomes "1,234.50".
        subvar = Format(moneynum, "Standard")

        If digitstr.Checked = True Then
            subvar = "***" & subvar & "***"
        End If
        newprintate = CheDate.Value.ToString(My.Settings.dateformat)

        ' The outer loop runs spacing + 1 times, and each pass puts a space between every pair of
        ' adjacent characters. With spacing 0, "12" becomes "1 2"; with spacing 1, the second pass
        ' turns that into "1   2".
        For i As Integer = 0 To Integer.Parse(My.Settings.spacing)
            For cnt2 As Integer = newprintate.Length - 1 To 1 Step -1
                newprintate = newprintate.Insert(cnt2, " ")
            Next
        Next

        ' The payee, the spaced date, the amount in words and the figure amount go to PCPrint in
        ' that order.
        Priew.TextToPrint = paytoCB.Text
        Priew.TextToPrint2 = newprintate
        Priew.TextToPrint3 = amntTxt.Text
        Priew.TextToPrint4 = subvar

        PrintPreviewControl1.Document = Priew

        PrintPreviewDialog1.Document = Priew
        ' The width comes from CsizeY and the height from CsizeX, and the page is then set to
        ' landscape.
        PrintPreviewDialog1.Document.DefaultPageSettings.PaperSize = New Printing.PaperSize("cheque", My.Settings.CsizeY, My.Settings.CsizeX)
        PrintPreviewDialog1.Document.DefaultPageSettings.Landscape = True
        ' Setting Document does not redraw the preview, so it is redrawn here with the new cheque.
        PrintPreviewControl1.InvalidatePreview()

        If preview <> "preview" Then
            PrintDialog1.Document = Priew
            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                Priew.DefaultPageSettings.Landscape = True

                ' The printer chosen in the dialog replaces the document's default printer, while
                ' the page size and landscape set above stay.
                Priew.PrinterSettings = PrintDialog1.PrinterSettings
                ' Drawing the preview leaves its own print controller on the document; the cheque
                ' goes to the printer through the standard one.
                Priew.PrintController = New StandardPrintController()
                Priew.Print()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Finds the style profile linked to the cheque book named in bankche_CB and applies it. If no
    ''' bankche row matches, the current settings are left as they are.
    ''' </summary>
    Public Sub refreshsetting()

        Dim stDataSource As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim scConnection As New SqlCeConnection
        scConnection.ConnectionString = stDataSource
        Dim stStatement As String
        stStatement = "SELECT styleProfile FROM bankche WHERE cheBook = @cheBook"

        scConnection.Open()

        Dim cmd As SqlCeCommand = New SqlCeCommand(stStatement, scConnection)
        cmd.Parameters.AddWithValue("@cheBook", bankche_CB.Text)
        Dim reader As SqlCeDataReader = cmd.ExecuteReader()

        If reader.Read() Then

            Setprintprofile(reader.Item(0).ToString)

        End If


        scConnection.Close()
        reader.Close()
    End Sub
    ''' <summary>
    ''' Reads the settingprofile row by column position, so the table's column order must match: 1–8
    ''' are the four area points, 9–10 the cheque size, 11–12 lengths, 13 the font text, 14 the date
    ''' format, 16–24 the line, bearer, A/C payee and spacing values. Column 15 is not read.
    ''' </summary>
    Private Sub Setprintprofile(ByRef profile As Object)
        Dim stDataSource As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim scConnection As New SqlCeConnection
        scConnection.ConnectionString = stDataSource
        Dim stStatement As String
        stStatement = "SELECT * FROM settingprofile WHERE profileName = @profileName"
        Dim Spacebefore As Integer
        Dim Spaceafter As Integer

        Dim spacing As Integer
        Dim Sdate As String

        Dim Ar1X, Ar1Y, Ar2X, Ar2Y, Ar3X, Ar3Y, Ar4X, Ar4Y, Ar1L, Ar2L, Ar3L As Integer
        Dim XifLine1 As Integer
        Dim XifLine2 As Integer
        Dim XifLine3 As Integer
        Dim printfont As String
        Dim Paypeople As Integer
        Dim CsizeX As Integer
        Dim CsizeY As Integer

        Dim AcpeopleX As Integer
        Dim AcpeopleY As Integer
        Dim BearX As Integer
        Dim BearY As Integer


        scConnection.Open()

        Dim cmd As SqlCeCommand = New SqlCeCommand(stStatement, scConnection)
        cmd.Parameters.AddWithValue("@profileName", Convert.ToString(profile))
        Dim reader As SqlCeDataReader = cmd.ExecuteReader()

        ' If no profile row matches, the settings keep the values they hold.
        Dim found As Boolean = reader.Read()
        If found Then

            ' Each Object is converted to Integer as it is assigned, so a NULL in any of these
            ' columns throws.
            Ar1X = reader.Item(1)

            Ar1Y = reader.Item(2)
            Ar2X = reader.Item(3)

            Ar2Y = reader.Item(4)
            Ar3X = reader.Item(5)

            Ar3Y = reader.Item(6)
            Ar4X = reader.Item(7)

            Ar4Y = reader.Item(8)
            CsizeX = reader.Item(9)

            CsizeY = reader.Item(10)
            Ar1L = reader.Item(11)

            Ar3L = reader.Item(12)
            printfont = reader.Item(13).ToString

            Sdate = reader.Item(14).ToString
            Paypeople = reader.Item(16)

            XifLine1 = reader.Item(17)
            XifLine2 = reader.Item(18)
            XifLine3 = reader.Item(19)

            BearX = reader.Item(20)

            BearY = reader.Item(21)
            AcpeopleX = reader.Item(22)

            AcpeopleY = reader.Item(23)
            spacing = reader.Item(24)

        End If

        ' Everything needed has been copied into locals, so the connection can be closed before
        ' My.Settings is changed.
        scConnection.Close()
        reader.Close()
        If Not found Then Exit Sub

        My.Settings.spacing = spacing
        My.Settings.line = Paypeople
        ' The three XifLine values are stored in a different order: 3 goes to nlineL, 1 to nlineX
        ' and 2 to nlineY.
        My.Settings.nlineL = XifLine3
        My.Settings.nlineX = XifLine1
        My.Settings.nlineY = XifLine2
        My.Settings.font = stringToFont(printfont)
        My.Settings.dateformat = Sdate
        My.Settings.CsizeX = CsizeX
        My.Settings.CsizeY = CsizeY
        My.Settings.areaX = Ar1X
        My.Settings.areaY = Ar1Y

        My.Settings.area2X = Ar2X
        My.Settings.area2Y = Ar2Y


        My.Settings.area3X = Ar3X
        My.Settings.area3Y = Ar3Y

        My.Settings.area4X = Ar4X
        My.Settings.area4Y = Ar4Y

        My.Settings.area1L = Ar1L
        My.Settings.area3L = Ar3L
        My.Settings.profile = profile
        My.Settings.acpayeeX = AcpeopleX
        My.Settings.acpayeeY = AcpeopleY
        My.Settings.bearX = BearX
        My.Settings.bearY = BearY
        ' Saving makes Form1_Load apply the same profile the next time the form starts.
        My.Settings.Save()

        profileLBL.Text = My.Settings.profile
    End Sub

    ''' <summary>
    ''' Builds the amount in words from string1 (whole units) and string2 (sub-units). For example,
    ''' "Twelve " and "Five " with "Dollars" and "Cents" give "Twelve Dollars And Five Cents ". A
    ''' part that is empty is dropped along with its currency name.
    ''' </summary>
    Private Sub convertshow()
        Dim cur As String
        Dim subcur As String


        ' "-NONE-" adds no currency name, and "CUSTOM" takes the name from the hidden text box.
        ' Any other entry is used as it appears, followed by a space.
        If currencyCB.Text = "-NONE-" Then
            cur = ""
        ElseIf currencyCB.Text = "CUSTOM" Then
            cur = curText.Text & " "

        Else
            cur = currencyCB.Text & " "
        End If

        If subcurrencyCB.Text = "-NONE-" Then
            subcur = ""
        ElseIf subcurrencyCB.Text = "CUSTOM" Then
            subcur = subcurText.Text & " "

        Else
            subcur = subcurrencyCB.Text & " "
        End If
        If string2 = "" And string1 = "" Then
            amntTxt.Text = ""
        ElseIf string2 = "" Then
            amntTxt.Text = string1 & cur
        ElseIf string1 = "" Then
            amntTxt.Text = string2 & subcur
        Else
            amntTxt.Text = string1 & cur & "And " & string2 & subcur
        End If
        symbol_setting()

    End Sub

    ''' <summary>
    ''' Removes any existing "***" and "Only " first, so calling this again does not stack markers,
    ''' then adds them back according to the two check boxes. For example, "Twelve Dollars " with
    ''' both boxes checked becomes "***Twelve Dollars Only ***".
    ''' </summary>
    Private Sub symbol_setting()

        Dim onlycheque As String
        Dim delimiter As String
        delimiter = "***"
        onlycheque = "Only "


        If strCheck.Checked = True And onlyCheck.Checked = True Then
            amntTxt.Text = Replace(amntTxt.Text, "***", String.Empty)
            amntTxt.Text = Replace(amntTxt.Text, "Only ", String.Empty)
            amntTxt.Text = delimiter & amntTxt.Text & onlycheque & delimiter

        ElseIf strCheck.Checked = True And onlyCheck.Checked = False Then
            amntTxt.Text = Replace(amntTxt.Text, "***", String.Empty)
            amntTxt.Text = Replace(amntTxt.Text, "Only ", String.Empty)
            amntTxt.Text = delimiter & amntTxt.Text & delimiter

        ElseIf strCheck.Checked = False And onlyCheck.Checked = True Then
            amntTxt.Text = Replace(amntTxt.Text, "***", String.Empty)
            amntTxt.Text = Replace(amntTxt.Text, "Only ", String.Empty)
            amntTxt.Text = amntTxt.Text & onlycheque

        Else
            amntTxt.Text = Replace(amntTxt.Text, "***", String.Empty)
            amntTxt.Text = Replace(amntTxt.Text, "Only ", String.Empty)
        End If
        amntTxt.Refresh()


    End Sub


    ''' <summary>
    ''' Expects at least seven digits, because everything before the last six digits is the millions
    ''' part. For 2500000, "2" gives "Two " and "500000" gives "Five Hundred Thousand ", so the
    ''' result is "Two Million Five Hundred Thousand ". Every branch below appends "Million " and
    ''' then the words for the last six digits.
    ''' </summary>
    Private Sub million_digi_converter(ByRef digi As Long, ByRef numeric As String)
        Dim tmp As String = digi.ToString
        Dim tmpv As Integer
        Dim mod1000 As String = ""
        Dim modI, modII, modIII As Long

        tmpv = tmp.Length - 6
        modI = tmp.Substring(0, tmpv)
        thousand_digi_converter(modI, numeric)

        modI = tmp.Substring(tmpv, tmp.Length - tmpv)
        thousand_digi_converter(modI, mod1000)
        If mod1000 = "" Then
            numeric = numeric + "Million "
        ElseIf modI.ToString.Length = 3 Then
            If modI.ToString.Substring(1, 2) = "00" Then
                numeric = numeric + "Million " + mod1000
            Else
                numeric = numeric + "Million " + mod1000
            End If
        Else
            numeric = numeric + "Million " + mod1000
        End If

    End Sub

    ''' <summary>
    ''' Handles up to six digits. One or two digits go to numeric_convert and three to
    ''' hundred_digi_converter. Longer values are split before their last three digits, and each
    ''' part is converted by hundred_digi_converter.
    ''' </summary>
    Private Sub thousand_digi_converter(ByRef digi As Long, ByRef numeric As String)

        Dim tmp As String = digi.ToString
        Dim tmpv As Integer
        Dim mod1000 As String = ""
        Dim modI, modII, modIII As Long

        Select Case tmp.Length - 1
            Case (0) To (1)
                numeric_convert(digi, numeric)
            Case 2
                hundred_digi_converter(digi, numeric)

            Case Else
                ' For 12345, "12" gives "Twelve " and "345" gives "Three Hundred Forty Five ", so
                ' the result is "Twelve Thousand Three Hundred Forty Five ".
                tmpv = tmp.Length - 3
                modI = tmp.Substring(0, tmpv)
                hundred_digi_converter(modI, numeric)

                modI = tmp.Substring(tmpv, tmp.Length - tmpv)
                hundred_digi_converter(modI, mod1000)
                ' An all-zero tail such as "000" becomes 0 and produces no words, so only
                ' "Thousand " is added.
                If mod1000 = "" Then
                    numeric = numeric + "Thousand "
                ElseIf modI.ToString.Length = 3 Then
                    numeric = numeric + "Thousand " + mod1000
                Else
                    numeric = numeric + "Thousand " + mod1000
                End If


        End Select

    End Sub

    ''' <summary>
    ''' For 305, "3" gives "Three " and "05" becomes 5, which gives "Five ", so the result is "Three
    ''' Hundred Five ". For 300, the "00" tail produces no words.
    ''' </summary>
    Private Sub hundred_digi_converter(ByRef digi As Long, ByRef numeric As String)
        Dim modstr As String = digi.ToString
        Dim mod1XX As String = ""
        Dim mod100 As String = ""
        Dim modI, modII, modIII As Long

        If modstr.Length < 3 Then
            numeric_convert(digi, numeric)
        Else
            modI = modstr.Substring(0, 1)
            numeric_convertI(modI, numeric)

            modI = modstr.Substring(1, 2)
            numeric_convert(modI, mod1XX)
            If mod1XX = "" Then
                numeric = numeric + "Hundred "
            Else
                numeric = numeric + "Hundred " + mod1XX
            End If
        End If
    End Sub

    ''' <summary>
    ''' Covers 1 to 19. Any other value, including 0, leaves numeric unchanged, which is how zero
    ''' parts become empty text for callers that start from "".
    ''' </summary>
    Private Sub numeric_convertI(ByRef digi As Long, ByRef numeric As String)
        Select Case digi

            Case (1)
                numeric = "One "
            Case (2)
                numeric = "Two "
            Case (3)
                numeric = "Three "
            Case (4)
                numeric = "Four "
            Case (5)
                numeric = "Five "
            Case (6)
                numeric = "Six "
            Case (7)
                numeric = "Seven "
            Case (8)
                numeric = "Eight "
            Case (9)
                numeric = "Nine "

            Case (10)
                numeric = "Ten "
            Case (11)
                numeric = "Eleven "
            Case (12)
                numeric = "Twelve "
            Case (13)
                numeric = "Thirteen "
            Case (14)
                numeric = "Fourteen "
            Case (15)
                numeric = "Fifteen "
            Case (16)
                numeric = "Sixteen "
            Case (17)
                numeric = "Seventeen "
            Case (18)
                numeric = "Eighteen "
            Case (19)
                numeric = "Nineteen "
        End Select
    End Sub
    ''' <summary>
    ''' Maps a tens digit from 2 to 9 to its word. Other values leave numeric unchanged.
    ''' </summary>
    Private Sub numeric_convertII(ByRef tmp As Long, ByRef numeric As String)
        Select Case tmp
            Case (2)
                numeric = "Twenty "
            Case (3)
                numeric = "Thirty "
            Case (4)
                numeric = "Forty "
            Case (5)
                numeric = "Fifty "
            Case (6)
                numeric = "Sixty "
            Case (7)
                numeric = "Seventy "
            Case (8)
                numeric = "Eighty "
            Case (9)
                numeric = "Ninety "
        End Select

    End Sub
    ''' <summary>
    ''' Expects 0 to 99. Below 20 the value is looked up directly; otherwise the tens word and the
    ''' units word are joined, so 47 gives "Forty Seven " and 40 gives "Forty ". text is always
    ''' overwritten, and 0 leaves it as "".
    ''' </summary>
    Private Sub numeric_convert(ByRef digi As Long, ByRef text As String)
        Dim tmptext As String
        Dim modstr As String = ""
        Dim modI, modII As Long
        tmptext = ""
        If digi < 20 Then
            numeric_convertI(digi, tmptext)
        Else
            Dim tmpstr As String
            tmpstr = digi.ToString
            modI = tmpstr.Substring(0, 1)
            numeric_convertII(modI, tmptext)
            modI = tmpstr.Substring(1, 1)
            numeric_convertI(modI, modstr)
            tmptext += modstr
        End If
        text = tmptext
    End Sub

    Private Sub chequebook_renew()

        ' The dialog is modal, so callers read the bankche row again only after it closes.
        chequebooksetting.ShowDialog()
    End Sub

    ''' <summary>
    ''' state "next" steps up, "back" steps down, and any other value starts from the book's lowest
    ''' number. Each step skips numbers already in history_record. Column 2 (lastpage) acts as the
    ''' lowest number and column 3 (firstpage) as the highest, and these limits are checked only
    ''' when both are nonzero.
    ''' </summary>
    Private Sub cheque_no_function(ByRef bankche As String, ByRef state As String)

        Dim stDataSource As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim scConnection As New SqlCeConnection
        scConnection.ConnectionString = stDataSource
        Dim stStatement As String

        stStatement = "SELECT * FROM bankche WHERE cheBook = @cheBook"

        scConnection.Open()

        Dim cmd As SqlCeCommand = New SqlCeCommand(stStatement, scConnection)
        cmd.Parameters.AddWithValue("@cheBook", bankche)
        Dim reader As SqlCeDataReader = cmd.ExecuteReader()
        Dim firstpage As Integer
        Dim cnt As Integer
        Dim lastpage As Integer
        Dim firstupdate As String

        Dim lastupdate As String

        If reader.Read() Then

            ' cnt is the width of column 2's text and is used to pad numbers with leading zeros;
            ' with "000101", 102 becomes "000102". If no row matches, cnt and both limits stay 0
            ' and no padding happens.
            cnt = reader.Item(2).ToString.Length
            lastpage = reader.Item(2)
            firstpage = reader.Item(3)
        End If

        reader.Close()
        scConnection.Close()

        If state = "next" Then
            ' The text is converted to a number for the addition, so "000101" + 1 gives 102, and
            ' the zeros are added back below.
            firstupdate = CheNoTxt.Text + 1
            Do Until firstupdate.Length >= cnt
                firstupdate = "0" + firstupdate
            Loop

            Do While cheque_no_functionValidation(firstupdate) = False
                firstupdate = firstupdate + 1

                Do Until firstupdate.Length >= cnt
                    firstupdate = "0" + firstupdate
                Loop
            Loop
            ' The comparison is numeric. Past the highest number, the user is asked to renew, and
            ' on renewal the number is reset from the renewed book.
            If firstupdate > firstpage And lastpage <> 0 And firstpage <> 0 Then
                If MsgBox("No more available page. Do you wish to renew your cheque book now ? ", MsgBoxStyle.YesNo, "Renew ?") = MsgBoxResult.Yes Then
                    chequebook_renew()
                    cheque_no_function(bankche_CB.Text, "")
                Else

                End If

            Else

                Do Until firstupdate.Length >= cnt
                    firstupdate = "0" + firstupdate
                Loop
                CheNoTxt.Text = firstupdate

            End If
        ElseIf state = "back" Then

            firstupdate = CheNoTxt.Text - 1
            Do Until firstupdate.Length >= cnt
                firstupdate = "0" + firstupdate
            Loop

            Do While cheque_no_functionValidation(firstupdate) = False
                firstupdate = firstupdate - 1

                Do Until firstupdate.Length >= cnt
                    firstupdate = "0" + firstupdate
                Loop
            Loop
            ' Below the lowest number the message is shown and CheNoTxt keeps its current value.
            If firstupdate < lastpage And lastpage <> 0 And firstpage <> 0 Then
                MsgBox("No more available page.", MsgBoxStyle.OkOnly, "Previous Cheque")
            Else

                Do Until firstupdate.Length >= cnt
                    firstupdate = "0" + firstupdate
                Loop
                CheNoTxt.Text = firstupdate

            End If
        Else
            ' For example, with limits 101 and 150 and cheques 101–103 already recorded, the loop
            ' stops at 104.
            lastupdate = lastpage
            If lastupdate.Length < cnt Then
                Do Until lastupdate.Length >= cnt
                    lastupdate = "0" + lastupdate
                Loop
            End If
            firstupdate = lastupdate
            lastupdate = firstupdate
            Do Until lastupdate.Length >= cnt
                lastupdate = "0" + lastupdate
            Loop
            Do While cheque_no_functionValidation(lastupdate) = False

                lastupdate = lastupdate + 1

                Do Until lastupdate.Length >= cnt
                    lastupdate = "0" + lastupdate
                Loop
            Loop

            ' Past the highest number, the box shows the number one below the first free number,
            ' and then renewal is offered.
            If lastupdate > firstpage And lastpage <> 0 And firstpage <> 0 Then
                lastupdate = lastupdate - 1
                Do Until lastupdate.Length >= cnt
                    lastupdate = "0" + lastupdate
                Loop
                CheNoTxt.Text = lastupdate

                If MsgBox("No more available page. Do you wish to renew your cheque book now ? ", MsgBoxStyle.YesNo, "Renew ?") = MsgBoxResult.Yes Then
                    chequebook_renew()
                    cheque_no_function(bankche_CB.Text, "")
                Else

                End If

            Else
                CheNoTxt.Text = lastupdate
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True when no history_record row has this cheNo and False when the number is used.
    ''' Callers pad the number first so that it matches the padded CheNoTxt text that save_history
    ''' stores.
    ''' </summary>
    Private Function cheque_no_functionValidation(ByRef chequeNumber As String)
        Dim stDataSource As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim scConnection As New SqlCeConnection
        scConnection.ConnectionString = stDataSource
        Dim stStatement As String

        stStatement = "SELECT * FROM history_record WHERE cheNo = @cheNo"

        scConnection.Open()

        Dim cmd As SqlCeCommand = New SqlCeCommand(stStatement, scConnection)
        cmd.Parameters.AddWithValue("@cheNo", chequeNumber)
        Dim reader As SqlCeDataReader = cmd.ExecuteReader()

        If reader.Read() Then
            ' A row counts as used only when its first column is not NULL.
            If reader.IsDBNull(0) = False Then
                reader.Close()
                scConnection.Close()
                Return False
            End If
        End If
        reader.Close()
        scConnection.Close()
        Return True
    End Function

    ''' <summary>
    ''' Strikes out each grid row whose column 6 equals 1, using the grid's default font.
    ''' </summary>
    Private Sub strike_out()

        Dim ft As Font
        ft = Me.DataGridView1.DefaultCellStyle.Font

        For i = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Item(6, i).Value = 1 Then
                ' The row gets a style of its own, as rows may share their template's style.
                DataGridView1.Rows(i).DefaultCellStyle = New DataGridViewCellStyle(DataGridView1.Rows(i).DefaultCellStyle) With {.Font = New Font(ft, FontStyle.Strikeout)}
            End If
        Next
    End Sub
    Private Sub save_history()
        ' Going through "dd/MM/yyyy" text and back keeps the date only and drops any time of day.
        Dim cndate As Date = Date.ParseExact(CheDate.Value.ToString("dd/MM/yyyy"), "dd/MM/yyyy", Nothing)
        Dim created As Date = Date.ParseExact(Today.ToString("dd/MM/yyyy"), "dd/MM/yyyy", Nothing)


        Dim tmpamnt As String = amntInDTxt.Text + "." + centInDTxt.Text.PadLeft(2, "0"c)
        Dim amnt As Double = Double.Parse(tmpamnt)
        Dim cbconnection As New SqlCeConnection()
        Dim SKL As String
        Dim cbdatasource As String = "Data Source=|DataDirectory|\history_record_set.sdf"

        ' VALUES has no column list, so the order must match the history_record table. New rows
        ' always get '0' in the sixth column.
        SKL = "INSERT INTO history_record VALUES (@cheNo, @payTo, @amount, @cheDate, @cheBook, '0', @created) "
        cbconnection.ConnectionString = cbdatasource
        cbconnection.Open()
        Dim cbcmd As SqlCeCommand = New SqlCeCommand(SKL, cbconnection)
        cbcmd.Parameters.AddWithValue("@cheNo", CheNoTxt.Text)
        cbcmd.Parameters.AddWithValue("@payTo", paytoCB.Text)
        ' The amount is stored as the text of the parsed Double, for example "12.05".
        cbcmd.Parameters.AddWithValue("@amount", CStr(amnt))
        cbcmd.Parameters.AddWithValue("@cheDate", CStr(cndate))
        cbcmd.Parameters.AddWithValue("@cheBook", bankche_CB.Text)
        cbcmd.Parameters.AddWithValue("@created", CStr(created))
        cbcmd.ExecuteNonQuery()

        cbconnection.Close()
        ' The grid is reloaded so the new cheque appears at once.
        view_history()
    End Sub

End Class
