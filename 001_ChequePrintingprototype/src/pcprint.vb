' Lays out and prints a cheque page as a PrintDocument: four caller-set texts are drawn at
' positions read from application settings, each X shifted left by a fixed offset. OnBeginPrint
' runs before any page and supplies a font if none was set, since OnPrintPage divides by its
' height. OnQueryPageSettings and the start of OnPrintPage adjust sizes and units only when
' running on Mono. The third text, the amount in words, is broken into lines and laid out twice: a
' measuring pass that shrinks the font until the lines fit the configured count, then a drawing
' pass that repeats the same walk with the chosen font. Optional crossing marks follow, each
' switched off by a -1 coordinate.
Imports System.Drawing.Printing

Public Class PCPrint
    Inherits System.Drawing.Printing.PrintDocument

    Private _font As Font
    Private _text As String
    Private _text2 As String
    Private _text3 As String
    Private _text4 As String
    ''' <summary>
    ''' Evaluated once per process: true only when the Mono.Runtime type can be loaded.
    ''' </summary>
    Private Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    Public Property TextToPrint() As String
        Get
            Return _text
        End Get
        Set(ByVal value As String)
            _text = value
        End Set
    End Property
    Public Property TextToPrint2() As String
        Get
            Return _text2
        End Get
        Set(ByVal value As String)
            _text2 = value
        End Set
    End Property
    Public Property TextToPrint3() As String
        Get
            Return _text3
        End Get
        Set(ByVal value As String)
            _text3 = value
        End Set
    End Property
    Public Property TextToPrint4() As String
        Get
            Return _text4
        End Get
        Set(ByVal value As String)
            _text4 = value
        End Set
    End Property
    Public Property PrinterFont() As Font
        Get
            Return _font
        End Get
        Set(ByVal value As Font)
            _font = value
        End Set
    End Property

    ''' <summary>
    ''' Both constructors set only the first text; the other three stay Nothing until their
    ''' properties are set.
    ''' </summary>
    Public Sub New()
        _text = String.Empty
    End Sub

    Public Sub New(ByVal str As String)
        _text = str
    End Sub

    ' Here, we want to make sure that a Nothing printer font doesn't get used.
    Protected Overrides Sub OnBeginPrint(ByVal e As System.Drawing.Printing.PrintEventArgs)
        MyBase.OnBeginPrint(e)
        ' A font set by the caller is kept; the default applies only when none was given.
        If _font Is Nothing Then
            _font = New Font("Times New Roman", 10)
        End If
    End Sub

    ' Mono's preview draws each page on an image of the paper size as given, whatever Landscape
    ' says, so a turned page is handed to it with its turned size.
    Protected Overrides Sub OnQueryPageSettings(ByVal e As QueryPageSettingsEventArgs)
        MyBase.OnQueryPageSettings(e)
        If OnMono AndAlso PrintController.IsPreview AndAlso e.PageSettings.Landscape Then
            ' Example: a landscape paper 850 wide and 350 high is handed to the preview as 350
            ' wide and 850 high.
            e.PageSettings.PaperSize = New Printing.PaperSize("cheque", e.PageSettings.PaperSize.Height, e.PageSettings.PaperSize.Width)
        End If
    End Sub

    Protected Overrides Sub OnPrintPage(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        MyBase.OnPrintPage(e)
        ' On a printer, libgdiplus places text in points but lines and text boxes in hundredths of
        ' an inch; drawing in points through a 0.72 scale puts both where Windows puts them.
        ' libgdiplus counts every character as fitted when it measures on a printer's page, so there
        ' the amount in words is measured on an image drawn to the same scale.
        Dim measure As Graphics = e.Graphics
        ' On Windows, and in any preview, measuring happens on the page's own Graphics.
        If OnMono AndAlso Not PrintController.IsPreview Then
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.Graphics.ScaleTransform(0.72F, 0.72F)
            measure = Graphics.FromImage(New Bitmap(1, 1))
            measure.PageUnit = GraphicsUnit.Point
            measure.ScaleTransform(0.72F, 0.72F)
        End If

        Dim newfont As Font

        Dim newSF As StringFormat

        ' Store size and count values
        Dim charactersOnPage As Integer
        Dim linesPerPage As Integer
        Dim linesFilled As Integer

        Dim sf As System.Drawing.Printing.PageSettings = Me.DefaultPageSettings

        ' CsizeY becomes the paper width and CsizeX its height; Height and Width are read back
        ' from it.
        sf.PaperSize = New Printing.PaperSize("cheque", My.Settings.CsizeY, My.Settings.CsizeX)

        Dim Height, Width As Integer

        Height = sf.PaperSize.Height
        Width = sf.PaperSize.Width
        Dim Left As Integer = 0
        Dim Top As Integer = 0
        sf = Nothing

        Dim swap As Integer
        Dim offsettotext As Integer


        ' Example: CsizeX 350 and CsizeY 800 give Height 350 and Width 800; landscape makes Height
        ' 800 and Width 350.
        If Me.DefaultPageSettings.Landscape = True Then
            swap = Height
            Height = Width
            Width = swap
        End If

        ' The Double quotient is rounded to Integer, e.g. 350 / 16 = 21.875 gives 22.
        linesPerPage = Height / PrinterFont.Height


        ' offsettotext is taken off every configured X; offsettocheck is added only to the A/C
        ' PAYEE Y.
        offsettotext = 18
        Dim offsettocheck As Integer = 12

        Dim Area As RectangleF = New RectangleF((My.Settings.areaX - offsettotext), My.Settings.areaY, My.Settings.area1L, Width) 'payee
        Dim Area2 As RectangleF = New RectangleF((My.Settings.area2X - offsettotext), My.Settings.area2Y, Height, Width) 'amount
        Dim Area3 As RectangleF = New RectangleF((My.Settings.area3X - offsettotext), My.Settings.area3Y, My.Settings.area3L, 110) 'text
        Dim Area4 As RectangleF = New RectangleF((My.Settings.area4X - offsettotext), My.Settings.area4Y, Height, Width) 'date

        ' LineLimit lays out only lines that fit whole in the box.
        newSF = New StringFormat(StringFormatFlags.LineLimit)

        Dim texttoprint = _text3


        e.Graphics.MeasureString(_text, PrinterFont, New SizeF(Width, Height), newSF, charactersOnPage, linesFilled)
        e.Graphics.MeasureString(_text2, PrinterFont, New SizeF(Width, Height), newSF, charactersOnPage, linesFilled)
        e.Graphics.MeasureString(_text4, PrinterFont, New SizeF(Width, Height), newSF, charactersOnPage, linesFilled)

        ' The amount in words is laid out only when the third text has been set.
        If Not IsNothing(texttoprint) Then
            Dim newSFr = New StringFormat(StringFormatFlags.DisplayFormatControl)
            ' Word trimming makes each measured slice end on a word boundary, so no word is split
            ' across lines.
            newSFr.Trimming = StringTrimming.Word

            ' Each measure box is one font height tall, so textchars is what fits on a single
            ' line: area3L wide for the first line, nlineL wide for each later one.
            Dim areasize As New SizeF(My.Settings.area3L, PrinterFont.Height)
            Dim nareamax As New SizeF(My.Settings.nlineL, PrinterFont.Height)

            Dim areatopwithspacing As Integer = 2 * PrinterFont.Height
            Dim textfontsave As Font = PrinterFont

            ' reducefont grows by 0.5 on every retry; flag records that at least one shrink
            ' happened.
            Dim reducefont As Single = 0
            Dim flag As Integer = 0

' A jump back here re-runs the initializers below, so each retry starts the walk from the first
' character with the smaller font.
Tag1:
            Dim textchars As Integer = 0
            Dim slno As Integer = 0
            Dim charPCAll As Integer = 0
            Dim flag1 As Integer = 0
            Dim linelimit As Integer = My.Settings.line
            Dim areatoppos2 As Integer = 0

            ' Next adds 1 per line, so charPCAll runs one ahead per line and charPCAll - flag1 is
            ' where the next line starts. Example: a first line of 4 characters, its trailing space
            ' counted, leaves charPCAll at 5, so line two starts at 4, right after the first.
            For charPCAll = 0 To texttoprint.Length

                Dim Areamax As New RectangleF((My.Settings.area3X - offsettotext), (My.Settings.area3Y + slno * areatopwithspacing), My.Settings.area3L, PrinterFont.Height) 'textall single line

                If flag1 = 0 Then
                    measure.MeasureString(texttoprint.Substring(charPCAll), textfontsave, areasize, newSFr, textchars, linesFilled)
                Else
                    ' Example: with line set to 2, slno 0 is the first line and slno 1 one
                    ' continuation line; reaching slno 2 with text left means it did not fit, so
                    ' the font shrinks.
                    If slno < linelimit Then
                        Dim Areamaxn As New RectangleF((My.Settings.nlineX - offsettotext), (My.Settings.nlineY + areatoppos2), My.Settings.nlineL, Width) 'amount
                        measure.MeasureString(texttoprint.Substring(charPCAll - flag1), textfontsave, nareamax, newSFr, textchars, linesFilled)
                        ' Each continuation line sits below the previous one by the gap between
                        ' nlineY and area3Y; with area3Y 100 and nlineY 130, lines land at 130,
                        ' 160, 190.
                        areatoppos2 = areatoppos2 + (My.Settings.nlineY - My.Settings.area3Y)
                    Else
                        flag = 1
                        reducefont += 0.5
                        ' Shrinking starts from the font in settings, not from PrinterFont: a size
                        ' of 12 becomes 11.5, then 11, and so on.
                        textfontsave = New Font(My.Settings.font.Name, My.Settings.font.Size - reducefont)
                        GoTo Tag1
                    End If
                End If
                flag1 = flag1 + 1
                slno = slno + 1
                charPCAll = charPCAll + textchars
            Next

            ' Shown at most once per page, after the measuring pass has settled on a font.
            If flag = 1 Then
                MsgBox("Font size of amount in text has reduce to fit between in Line")
            End If

            ' Second pass: the same walk with the font the first pass settled on, now drawing each
            ' measured slice; it has no shrink branch, so it relies on the first pass having made
            ' the text fit.
            textchars = 0
            slno = 0
            charPCAll = 0
            flag1 = 0
            linelimit = My.Settings.line
            areatoppos2 = 0


            For charPCAll = 0 To texttoprint.Length
                Dim Areamax As New RectangleF((My.Settings.area3X - offsettotext), (My.Settings.area3Y + slno * areatopwithspacing), My.Settings.area3L, PrinterFont.Height) 'textall single line
                If flag1 = 0 Then
                    measure.MeasureString(texttoprint.Substring(charPCAll), textfontsave, areasize, newSFr, textchars, linesFilled)
                    ' Draws the first line's slice at area3X less the offset, area3Y.
                    e.Graphics.DrawString(texttoprint.Substring(charPCAll, textchars), textfontsave, Brushes.Black, Areamax, newSFr)
                Else
                    If slno < linelimit Then
                        Dim Areamaxn As New RectangleF((My.Settings.nlineX - offsettotext), (My.Settings.nlineY + areatoppos2), My.Settings.nlineL, Width) 'amount
                        measure.MeasureString(texttoprint.Substring(charPCAll - flag1), textfontsave, nareamax, newSFr, textchars, linesFilled)
                        e.Graphics.DrawString(texttoprint.Substring(charPCAll - flag1, textchars), textfontsave, Brushes.Black, Areamaxn, newSFr)
                        areatoppos2 = areatoppos2 + (My.Settings.nlineY - My.Settings.area3Y)
                    End If
                End If
                flag1 = flag1 + 1
                slno = slno + 1
                charPCAll = charPCAll + textchars
            Next
        End If


        ' Payee, amount and date are drawn with PrinterFont; only the payee box has a configured
        ' width (area1L).
        e.Graphics.DrawString(_text, PrinterFont, Brushes.Black, Area, newSF)
        e.Graphics.DrawString(_text2, PrinterFont, Brushes.Black, Area2, newSF)
        e.Graphics.DrawString(_text4, PrinterFont, Brushes.Black, Area4, newSF)

        newfont = New Font("Microsoft serif", 8.25)
        ' A -1 in either coordinate turns the A/C PAYEE mark off.
        If My.Settings.acpayeeX <> -1 And My.Settings.acpayeeY <> -1 Then
            Dim areaacpayee As RectangleF = New RectangleF((My.Settings.acpayeeX - offsettotext), (My.Settings.acpayeeY + offsettocheck), Height, Width) 'acpayee

            e.Graphics.MeasureString("A/C PAYEE ONLY", newfont, New SizeF(Width, Height), newSF, charactersOnPage, linesFilled)

            ' Two 96-unit rules frame the label: one 4 units above its top, one 4 units below its
            ' font height.
            e.Graphics.DrawLine(Pens.Black, My.Settings.acpayeeX - offsettotext, My.Settings.acpayeeY + offsettocheck - 4, My.Settings.acpayeeX - offsettotext + 96, My.Settings.acpayeeY + offsettocheck - 4)
            e.Graphics.DrawLine(Pens.Black, My.Settings.acpayeeX - offsettotext, My.Settings.acpayeeY + offsettocheck + newfont.Height + 4, My.Settings.acpayeeX - offsettotext + 96, My.Settings.acpayeeY + offsettocheck + newfont.Height + 4)
            e.Graphics.DrawString("A/C PAYEE ONLY", newfont, Brushes.Black, areaacpayee, newSF)
        End If


        ' The same -1 rule switches the bear mark off.
        If My.Settings.bearX <> -1 And My.Settings.bearY <> -1 Then
            'bear
            Dim areabear As RectangleF = New RectangleF((My.Settings.bearX - offsettotext), My.Settings.bearY, Height, Width)

            e.Graphics.MeasureString("XXXXXXXXXXXXXXX", newfont, New SizeF(Width, Height), newSF, charactersOnPage, linesFilled)

            e.Graphics.DrawString("XXXXXXXXXXXXXXX", newfont, Brushes.Black, areabear, newSF)
        End If
    End Sub
    ''' <summary>
    ''' Maps 0 to 1 and returns every other value unchanged, e.g. 0 gives 1, 5 gives 5, -3 gives -3.
    ''' </summary>
    Function RemoveZeros(ByVal value As Integer) As Integer


        Select Case value
            Case 0
                Return 1

            Case Else
                Return value

        End Select
    End Function

End Class
