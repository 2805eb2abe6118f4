' Edits and stores a printing layout: the paytoX/Y, dateX/Y, amnttxtX/Y and digitX/Y positions,
' the cheque size, font, date format, line settings and the optional bearer and acPayee marks.
' Values are held in My.Settings or as named rows of the settingprofile table in a local SQL
' Server Compact file. A save click writes the controls to the row with update_profile, reads the
' row back into form-level fields through ValueSet, and ValueLoad pushes those fields into the
' controls again. Cheque size must be set before positions, because set_max_value caps every
' position control at the cheque width or height. A value of -1 in the bearer or acPayee
' coordinates means the mark is off.
Imports System.Data.SqlServerCe
Partial Public Class prntsetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the dateformat field from the chosen order in dateFormatCB and the separator in
    ''' splitCB. For example, "MM/dd/yy" with "(medium space)" gives "MM  dd  yy".
    ''' </summary>
    Private Sub date_format()

        ' Any splitCB text other than the three space entries and "none" is used literally as the
        ' separator.
        Dim strspace As String = splitCB.Text
        If splitCB.Text = "(small space)" Then
            strspace = " "
        ElseIf splitCB.Text = "(medium space)" Then
            strspace = "  "
        ElseIf splitCB.Text = "(large space)" Then
            strspace = "   "
        End If

        ' "none" joins the parts with nothing between them, so "dd/MM/yyyy" becomes "ddMMyyyy".
        If splitCB.Text = "none" Then
            strspace = ""
            ' If dateFormatCB holds none of the four listed texts, dateformat keeps its previous
            ' value.
            Select Case dateFormatCB.Text
                Case "dd/MM/yy"
                    dateformat = "ddMMyy"
                Case "dd/MM/yyyy"
                    dateformat = "ddMMyyyy"
                Case "MM/dd/yy"
                    dateformat = "MMddyy"
                Case "MM/dd/yyyy"
                    dateformat = "MMddyyyy"
            End Select
        Else
            Select Case dateFormatCB.Text
                Case "dd/MM/yy"

                    dateformat = "dd" + strspace + "MM" + strspace + "yy"
                Case "dd/MM/yyyy"
                    dateformat = "dd" + strspace + "MM" + strspace + "yyyy"
                Case "MM/dd/yy"
                    dateformat = "MM" + strspace + "dd" + strspace + "yy"
                Case "MM/dd/yyyy"
                    dateformat = "MM" + strspace + "dd" + strspace + "yyyy"
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Fills the form fields and controls from My.Settings, which hold the last applied layout, and
    ''' builds the spaced sample date shown in dateTXT.
    ''' </summary>
    Private Sub get_setting_value()


        dspace = My.Settings.spacing
        dateformat = My.Settings.dateformat
        formatLB.Text = My.Settings.dateformat
        nameTxt.Font = My.Settings.font
        amntTxt.Font = My.Settings.font
        dateTXT.Font = My.Settings.font
        picture = My.Settings.chepic
        profile = My.Settings.profile

        ' Each pass of the outer loop puts one space between every pair of adjacent characters, so
        ' a string of n characters becomes 2n-1 characters. The loop runs spacing+1 times: a
        ' six-character date becomes 11 characters at spacing 0 and 21 at spacing 1. Separator
        ' characters are spaced out too.
        Dim dats As String = Date.Today.ToString(dateformat)
        Dim x, y As Integer
        Dim max As Integer = Integer.Parse(CStr(My.Settings.spacing))
        For i As Integer = 0 To max Step 1
            ' Inserting from the end toward the start keeps the indices not yet visited from
            ' shifting.
            For j As Integer = dats.Length - 1 To 1 Step -1
                dats = dats.Insert(j, " ")
            Next
        Next

        dateTXT.Text = dats

        amntInDTxt.Font = My.Settings.font
        ' Cheque size is assigned first, and set_max_value runs next. A NumericUpDown throws if
        ' Value is set above its Maximum, so the positions below must come after the maxima are
        ' raised.
        CsizeX.Value = My.Settings.CsizeX
        CsizeY.Value = My.Settings.CsizeY
        chequeshape.Height = Convert.ToInt32(CsizeY.Value)
        chequeshape.Width = Convert.ToInt32(CsizeX.Value)
        set_max_value()

        x = My.Settings.areaX
        y = My.Settings.areaY
        paytoX.Value = x
        paytoY.Value = y

        x = My.Settings.area2X
        y = My.Settings.area2Y
        dateX.Value = x
        dateY.Value = y

        x = My.Settings.area3X
        y = My.Settings.area3Y
        amnttxtX.Value = x
        amnttxtY.Value = y
        x = My.Settings.area4X
        y = My.Settings.area4Y
        digitX.Value = x
        digitY.Value = y

        Dim YY As Integer = My.Settings.area1L
        area1Lnum.Value = YY
        YY = My.Settings.area3L
        area3Lnum.Value = YY
        My.Forms.mainmenu.profileLBL.Text = My.Settings.profile

        ' -1 marks the acPayee mark as off. In that case the checkbox is cleared and acX and acY
        ' keep their current values.
        If My.Settings.acpayeeX = -1 Then

            acPayee.Checked = False
        Else

            acX.Value = My.Settings.acpayeeX
            acY.Value = My.Settings.acpayeeY
        End If
        If My.Settings.bearX = -1 Then

            bearer.Checked = False
        Else

            bearerX.Value = My.Settings.bearX
            bearerY.Value = My.Settings.bearY
        End If

        acX.Refresh()
        acY.Refresh()
        bearerX.Refresh()
        bearerY.Refresh()
        paytoX.Refresh()
        paytoY.Refresh()
        dateX.Refresh()
        dateY.Refresh()
        amnttxtX.Refresh()
        amnttxtY.Refresh()
        digitX.Refresh()
        digitY.Refresh()
        area1Lnum.Refresh()
        area3Lnum.Refresh()
        spacingL.Refresh()
    End Sub

    ''' <summary>
    ''' Copies the current layout into My.Settings and persists it with Save. The font is rebuilt
    ''' from the fonts string held in the field, not read from a control.
    ''' </summary>
    Private Sub set_setting_value()
        My.Settings.dateformat = dateformat

        ' stringToFont turns the stored font text into a Font object, because the setting holds a
        ' Font.
        Dim newfont As Font = stringToFont(fonts)
        My.Settings.font = newfont

        My.Settings.CsizeX = Convert.ToInt32(CsizeX.Value)
        My.Settings.CsizeY = Convert.ToInt32(CsizeY.Value)

        Dim x, y As Integer
        x = Convert.ToInt32(paytoX.Value)
        y = Convert.ToInt32(paytoY.Value)
        My.Settings.areaX = x
        My.Settings.areaY = y

        x = Convert.ToInt32(dateX.Value)
        y = Convert.ToInt32(dateY.Value)
        My.Settings.area2X = x
        My.Settings.area2Y = y

        x = Convert.ToInt32(amnttxtX.Value)
        y = Convert.ToInt32(amnttxtY.Value)
        My.Settings.area3X = x
        My.Settings.area3Y = y

        x = Convert.ToInt32(digitX.Value)
        y = Convert.ToInt32(digitY.Value)
        My.Settings.area4X = x
        My.Settings.area4Y = y

        Dim max As Integer
        max = Convert.ToInt32(area1Lnum.Value)
        My.Settings.area1L = max
        max = Convert.ToInt32(area3Lnum.Value)
        My.Settings.area3L = max

        My.Settings.profile = profileCb.Text

        My.Settings.Save()

    End Sub

    ''' <summary>
    ''' Caps every X position and both length controls at the cheque width, and every Y position at
    ''' the cheque height. NumericUpDown pulls a current Value down to a lowered Maximum, so
    ''' shrinking the cheque also moves items that were beyond the new edge.
    ''' </summary>
    Private Sub set_max_value()

        paytoX.Maximum = CsizeX.Value
        paytoY.Maximum = CsizeY.Value
        dateX.Maximum = CsizeX.Value
        dateY.Maximum = CsizeY.Value
        amnttxtX.Maximum = CsizeX.Value
        amnttxtY.Maximum = CsizeY.Value
        digitX.Maximum = CsizeX.Value
        digitY.Maximum = CsizeY.Value
        area1Lnum.Maximum = CsizeX.Value
        area3Lnum.Maximum = CsizeX.Value

        nLineX.Maximum = CsizeX.Value
        nLineY.Maximum = CsizeY.Value
        bearerX.Maximum = CsizeX.Value
        bearerY.Maximum = CsizeY.Value
        acX.Maximum = CsizeX.Value
        acY.Maximum = CsizeY.Value
    End Sub

    ''' <summary>
    ''' Runs whenever CsizeX changes, including when ValueLoad or get_setting_value assigns it. The
    ''' maxima are therefore already updated before those methods set the X positions.
    ''' </summary>
    Private Sub CsizeX_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CsizeX.ValueChanged
        chequeshape.Width = Convert.ToInt32(CsizeX.Value)
        ' Keeps the scroll control placed at the right edge of the drawn cheque.
        ' CsizeY_ValueChanged does the same for the bottom edge.
        scroll.Left = Convert.ToInt32(CsizeX.Value)
        set_max_value()
        chequeshape.Refresh()
        paytoX.Refresh()
        paytoY.Refresh()
        dateX.Refresh()
        dateY.Refresh()
        amnttxtX.Refresh()
        amnttxtY.Refresh()
        digitX.Refresh()
        digitY.Refresh()
        area1Lnum.Refresh()
        area3Lnum.Refresh()
        acX.Refresh()
        acY.Refresh()
        bearerX.Refresh()
        bearerY.Refresh()
        scroll.Refresh()
    End Sub


    Private Sub CsizeY_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CsizeY.ValueChanged
        chequeshape.Height = Convert.ToInt32(CsizeY.Value)
        scroll.Top = Convert.ToInt32(CsizeY.Value)
        set_max_value()
        chequeshape.Refresh()
        paytoX.Refresh()
        paytoY.Refresh()
        dateX.Refresh()
        dateY.Refresh()
        amnttxtX.Refresh()
        amnttxtY.Refresh()
        digitX.Refresh()
        digitY.Refresh()
        area1Lnum.Refresh()
        area3Lnum.Refresh()
        acX.Refresh()
        acY.Refresh()
        bearerX.Refresh()
        bearerY.Refresh()
        scroll.Refresh()
    End Sub

    ''' <summary>
    ''' Reloads profileCb with every profileName from settingprofile. Rebinding DataSource resets
    ''' the selection, so callers that need the same profile must select it again afterwards.
    ''' </summary>
    Private Sub dropboxload()
        Dim creader As SqlCeConnection
        Dim s1 As DataSet
        Dim s2 As SqlCeDataAdapter
        Dim constring As String
        Dim sqlquery As String

        s1 = New DataSet
        creader = New SqlCeConnection
        constring = "Data Source=|DataDirectory|\history_record_set.sdf"
        sqlquery = "SELECT profileName FROM settingprofile"
        creader.ConnectionString = constring
        creader.Open()
        s2 = New SqlCeDataAdapter(sqlquery, creader)
        ' The filled DataTable is named "profileName", and that name is what the Tables lookup on
        ' the next line relies on.
        s2.Fill(s1, "profileName")
        profileCb.DataSource = s1.Tables("profileName")
        profileCb.DisplayMember = "profileName"
        profileCb.Refresh()
        creader.Close()

    End Sub
    ''' <summary>
    ''' Reads the settingprofile row whose profileName matches into the form fields. Columns are
    ''' read by ordinal, so the table's column order must be: name, four X/Y area pairs, cheque
    ''' size, two lengths, font, date format, picture, the four line values, bearer X/Y, acpayee X/Y
    ''' and date spacing.
    ''' </summary>
    Private Sub ValueSet(ByRef profiles As String)
        Dim constring As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim sqlcom As SqlCeCommand
        Dim creader As New SqlCeConnection
        Dim mReader As SqlCeDataReader
        Dim sqlquery As String
        creader.ConnectionString = constring
        sqlquery = "SELECT * FROM settingprofile WHERE profileName = @profileName"
        creader.Open()
        sqlcom = New SqlCeCommand(sqlquery, creader)
        ' A Nothing name is sent as an empty string, which matches no row unless a profile has an
        ' empty name.
        sqlcom.Parameters.AddWithValue("@profileName", If(profiles, ""))
        mReader = sqlcom.ExecuteReader()

        Try
            ' When no row matches, every field keeps its earlier value, and ValueLoad will show
            ' the previous profile's data.
            If mReader.Read Then
                profile = CStr(mReader(0))
                Ax = CInt(mReader(1))
                Ay = CInt(mReader(2))
                A2x = CInt(mReader(3))
                A2y = CInt(mReader(4))
                A3x = CInt(mReader(5))
                A3y = CInt(mReader(6))
                A4x = CInt(mReader(7))
                A4y = CInt(mReader(8))
                Cx = CInt(mReader(9))
                Cy = CInt(mReader(10))
                A1L = CInt(mReader(11))
                A3L = CInt(mReader(12))
                fonts = CStr(mReader(13))
                dateformat = CStr(mReader(14))

                picture = CStr(mReader(15))
                line = CStr(mReader(16))
                lineX = CStr(mReader(17))
                lineY = CStr(mReader(18))
                LineL = CStr(mReader(19))
                brX = CInt(mReader(20))
                brY = CInt(mReader(21))
                acpX = CInt(mReader(22))
                acpY = CInt(mReader(23))
                dspace = CInt(mReader(24))
                ' Selects the loaded profile in the combo box by exact text match. The result is
                ' -1, meaning no selection, if the name is not in the list.
                profileCb.SelectedIndex = profileCb.FindStringExact(profile)
            End If
        Finally
            mReader.Close()
            creader.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Pushes the fields filled by ValueSet into the controls, shows or hides the optional marks,
    ''' loads the background picture, splits the font text for the labels, and rebuilds the sample
    ''' date.
    ''' </summary>
    Private Sub ValueLoad()


        ' Setting the cheque size fires the ValueChanged handlers, which raise the maxima before
        ' the positions are assigned.
        CsizeX.Value = Cx
        CsizeY.Value = Cy
        paytoX.Value = Ax
        paytoY.Value = Ay
        dateX.Value = A2x
        dateY.Value = A2y
        amnttxtX.Value = A3x
        amnttxtY.Value = A3y
        digitX.Value = A4x
        digitY.Value = A4y
        area1Lnum.Value = A1L
        area3Lnum.Value = A3L
        ' The line values are kept as strings, so CDec throws if a stored value is not numeric.
        nLineX.Value = CDec(lineX)
        nLineY.Value = CDec(lineY)
        nLineLength.Value = CDec(LineL)
        maxline.Value = CDec(line)
        spacingL.Text = CStr(dspace)

        ' acPayee is judged off from acpY, while bearer is judged off from brX. update_profile
        ' writes -1 to both coordinates, so either test works for rows it saved.
        If acpY = -1 Then

            acPayee.Checked = False
        Else
            acPayee.Checked = True
            acX.Value = acpX
            acY.Value = acpY
        End If
        If brX = -1 Then


            bearer.Checked = False
        Else
            bearer.Checked = True
            bearerX.Value = brX
            bearerY.Value = brY
        End If

        If acPayee.Checked = False Then

            acX.Enabled = False
            acY.Enabled = False
            acTXT.Hide()
        Else

            acX.Enabled = True
            acY.Enabled = True
            acTXT.Show()
        End If

        If bearer.Checked = False Then


            bearerX.Enabled = False
            bearerY.Enabled = False
            bearTXT.Hide()
        Else

            bearerX.Enabled = True
            bearerY.Enabled = True
            bearTXT.Show()
        End If


        ' A maxline count above 1 is shown as multi-line.
        If CDbl(line) > 1 Then

            multiLine.Checked = True
        Else

            multiLine.Checked = False
        End If

        If picture = "" Then

            chequeshape.BackgroundImage = Nothing


        Else
            Try
                ' Decoding from a stream and then copying into a new Bitmap means the image does
                ' not depend on the file once the stream is closed. This lets Button1_Click delete
                ' or replace the picture file later. Any failure, such as a missing file, shows a
                ' message and clears the background.
                Dim filestr1 As New System.IO.FileStream(picture, IO.FileMode.Open, IO.FileAccess.Read)
                Try
                    Using img As Image = Image.FromStream(filestr1)
                        chequeshape.BackgroundImage = New Bitmap(img)
                    End Using
                    chequeshape.BackgroundImageLayout = ImageLayout.Stretch
                Finally
                    filestr1.Close()
                End Try
            Catch ex As Exception
                MsgBox("Image Not found!")
                chequeshape.BackgroundImage = Nothing

            End Try
        End If

        formatLB.Text = dateformat
        ' Splits text shaped like "Name, 12pt, style=Bold". The name is taken before the first
        ' comma. The size starts two characters after that comma, skipping the comma and the
        ' space. The style is taken after "=". fonts must contain a comma, or Substring throws.
        Dim isp As Integer = fonts.IndexOf(",")
        Dim fname As String = fonts.Substring(0, isp)
        Dim isp2 As Integer = fonts.IndexOf("=")
        Dim isp3 As Integer = fonts.Substring(isp + 1).IndexOf(",")
        Dim fsize As String
        Dim fstyle As String
        ' Without a second comma there is no style part, so the size runs to the end and the style
        ' is shown as Regular.
        If isp3 = -1 Then

            fsize = fonts.Substring(isp + 2)
            fstyle = "Regular"
        Else
            ' Tracing "Name, 12pt, style=Bold": isp is 4, and isp3 is 5 within " 12pt,
            ' style=Bold". The size is then Substring(6, 4), which is "12pt", and the style is
            ' "Bold".
            fstyle = fonts.Substring(isp2 + 1)
            fsize = fonts.Substring(isp + 2, isp3 - 1)

        End If

        formatLBL.Text = fname
        styleLBL.Text = fstyle
        sizeLBL.Text = fsize

        Dim newfont As Font = stringToFont(fonts)
        Dim dats As String = Date.Today.ToString(dateformat)
        Dim max As Integer = Integer.Parse(spacingL.Text)
        ' This is the same spacing expansion as in get_setting_value, driven by the spacingL text.
        For i As Integer = 0 To max Step 1
            For j As Integer = dats.Length - 1 To 1 Step -1
                dats = dats.Insert(j, " ")
            Next
        Next

        dateTXT.Text = dats
        amntInDTxt.Font = newfont
        nameTxt.Font = newfont
        amntTxt.Font = newfont
        dateTXT.Font = newfont
        amntInDTxt.Font = newfont


        paytoX.Refresh()
        paytoY.Refresh()
        dateX.Refresh()
        dateY.Refresh()
        amnttxtX.Refresh()
        amnttxtY.Refresh()
        digitX.Refresh()
        digitY.Refresh()
        area1Lnum.Refresh()
        area3Lnum.Refresh()
        nLineX.Refresh()
        nLineY.Refresh()
        nLineLength.Refresh()
        maxline.Refresh()
        bearerX.Refresh()
        bearerY.Refresh()
        acY.Refresh()
        acX.Refresh()
        spacingL.Refresh()
    End Sub

    ''' <summary>
    ''' Writes every layout control into the settingprofile row named by profileCb.Text. If no row
    ''' has that name, nothing changes. The method then reloads the combo box and reselects that
    ''' profile.
    ''' </summary>
    Private Sub update_profile()
        Dim bearerxx, beareryy, acpayyy, acpayxx As Integer
        ' An unchecked bearer or acPayee mark is stored as -1 in both coordinates, which is the
        ' value ValueLoad and get_setting_value treat as off.
        If bearer.Checked = False Then
            bearerxx = -1
            beareryy = -1
        Else
            bearerxx = Convert.ToInt32(bearerX.Value)
            beareryy = Convert.ToInt32(bearerY.Value)
        End If

        If acPayee.Checked = False Then
            acpayyy = -1
            acpayxx = -1
        Else
            acpayyy = Convert.ToInt32(acY.Value)
            acpayxx = Convert.ToInt32(acX.Value)
        End If

        Dim constring As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim cs As String = profileCb.Text
        ' The column names here must stay in step with the ordinals ValueSet reads by.
        Dim updatecriteria As String = "UPDATE settingprofile SET " &
                              "areaX = @areaX" & _
                              " , areaY=@areaY" & _
                              " , area2X=@area2X" & _
                              ", area2Y= @area2Y" & _
                              ",area3X=@area3X" & _
                              ", area3Y=@area3Y" & _
                              ", area4X=@area4X" & _
                              ",area4Y=@area4Y" & _
                              ", CsizeX=@CsizeX" & _
                              ", CsizeY=@CsizeY" & _
                              ", area1L= @area1L" & _
                              ", area3L=@area3L" & _
                              ", font=@font" & _
                              ",dateformat=@dateformat" & _
                              ", chepic= @chepic" & _
                              ",line=@line" & _
                              ", NlineX=@NlineX" & _
                              ", NlineY=@NlineY" & _
                              ",NlineL=@NlineL" & _
                              ",berX=@berX" & _
                              ",berY=@berY" & _
                              ",acpayX=@acpayX" & _
                              ",acpayY=@acpayY" & _
                              ",datespacing=@datespacing" & _
                              " WHERE profileNAme =@profileName "

        Dim mycommand As SqlCeCommand
        Dim myConnection As New SqlCeConnection()
        myConnection.ConnectionString = constring
        mycommand = New SqlCeCommand(updatecriteria, myConnection)
        ' Values are passed as strings, and the database converts them to the column types.
        mycommand.Parameters.AddWithValue("@areaX", CStr(paytoX.Value))
        mycommand.Parameters.AddWithValue("@areaY", CStr(paytoY.Value))
        mycommand.Parameters.AddWithValue("@area2X", CStr(dateX.Value))
        mycommand.Parameters.AddWithValue("@area2Y", CStr(dateY.Value))
        mycommand.Parameters.AddWithValue("@area3X", CStr(amnttxtX.Value))
        mycommand.Parameters.AddWithValue("@area3Y", CStr(amnttxtY.Value))
        mycommand.Parameters.AddWithValue("@area4X", CStr(digitX.Value))
        mycommand.Parameters.AddWithValue("@area4Y", CStr(digitY.Value))
        mycommand.Parameters.AddWithValue("@CsizeX", CStr(CsizeX.Value))
        mycommand.Parameters.AddWithValue("@CsizeY", CStr(CsizeY.Value))
        mycommand.Parameters.AddWithValue("@area1L", CStr(area1Lnum.Value))
        mycommand.Parameters.AddWithValue("@area3L", CStr(area3Lnum.Value))
        mycommand.Parameters.AddWithValue("@font", If(fonts, ""))
        mycommand.Parameters.AddWithValue("@dateformat", If(dateformat, ""))
        mycommand.Parameters.AddWithValue("@chepic", If(picture, ""))
        mycommand.Parameters.AddWithValue("@line", CStr(maxline.Value))
        mycommand.Parameters.AddWithValue("@NlineX", CStr(nLineX.Value))
        mycommand.Parameters.AddWithValue("@NlineY", CStr(nLineY.Value))
        mycommand.Parameters.AddWithValue("@NlineL", CStr(nLineLength.Value))
        mycommand.Parameters.AddWithValue("@berX", CStr(bearerxx))
        mycommand.Parameters.AddWithValue("@berY", CStr(beareryy))
        mycommand.Parameters.AddWithValue("@acpayX", CStr(acpayxx))
        mycommand.Parameters.AddWithValue("@acpayY", CStr(acpayyy))
        ' Integer.Parse throws on non-numeric spacingL text, before the connection is opened.
        mycommand.Parameters.AddWithValue("@datespacing", CStr(Integer.Parse(spacingL.Text)))
        mycommand.Parameters.AddWithValue("@profileName", profileCb.Text)
        myConnection.Open()
        Try
            mycommand.ExecuteNonQuery()
        Finally
            myConnection.Close()
        End Try

        ' The update does not refresh the list, so it is reloaded here. cs holds the name taken
        ' before the reload, because rebinding clears the selection.
        dropboxload()
        profileCb.SelectedIndex = profileCb.FindStringExact(cs)

    End Sub

    ''' <summary>
    ''' Saves the profile. If the picture changed, the old file is deleted, the current background
    ''' is saved under a per-profile name, and the temporary new picture is removed after the save.
    ''' The row is then written, read back and shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim imgstr As String
        imgstr = ""
        ' picChange = 1 means a different picture was chosen for this profile.
        If picChange = 1 Then

            imgstr = picture
            ' Deletion repeats while the file still exists, and stops at the first exception, such
            ' as when the file is in use.
            While System.IO.File.Exists(imgstr)
                Try
                    System.IO.File.Delete(imgstr)
                Catch ex As Exception
                    Exit While
                End Try

            End While


            imgstr = ""

            If newpic <> "" Then

                ' The relative path joins the "cheque paper" folder, the profile name and the
                ' extension. The old file is deleted first, so a new picture with the same profile
                ' and extension can take its name.
                picture = "cheque paper/" & profileCb.Text & "-" & extension

                chequeshape.BackgroundImage.Save(picture)
                imgstr = newpic
                newpic = ""


            End If

        End If
        ' Write, then read back, then show. ValueLoad takes the fields as ValueSet read them, so
        ' the form reflects what the database holds.
        update_profile()
        ValueSet(profileCb.Text)
        ValueLoad()

        chequeshape.Refresh()


        MsgBox("Saved")
        ' imgstr now names the temporary new picture. It is deleted only after ValueLoad has
        ' copied the saved image into memory.
        If imgstr <> "" Then
            While System.IO.File.Exists(imgstr)
                Try
                    System.IO.File.Delete(imgstr)
                Catch ex As Exception
                    Exit While
                End Try
            End While
        End If


        ' Lets the main menu pick up the changed profile.
        My.Forms.mainmenu.refreshsetting()

    End Sub

End Class
