Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Net.NetworkInformation
''' <summary>
''' Windows form that activates a license from a four-part key, a user or company name and this
''' machine's network hardware address. On click, the key boxes are checked for text, then their
''' characters are regrouped into four five-character codes. Two of those codes must match a digit
''' encoding of the name, and a third is posted to a licensing server. After the server accepts, the
''' first adapter address is read, combined with a number derived from that code, and saved to
''' My.Settings. The shared fields carry these values between steps, so the order of calls in
''' Button1_Click matters.
''' </summary>
Public Class licenseAtv

    ''' <summary>
    ''' Filled by license_verification, one character from the key boxes per slot; code2 and code3
    ''' are compared with the name, and code4 is posted to the server and later turned into the key
    ''' id.
    ''' </summary>
    Dim code1 As String
    Dim code2 As String
    Dim code3 As String
    Dim code4 As String
    ''' <summary>
    ''' Adapter hardware address text from getCC; encodeCC keeps only its digits.
    ''' </summary>
    Dim m As String
    Dim user As String
    ''' <summary>
    ''' Cursor offset inside the form, captured on mouse down, so dragging keeps the grab point
    ''' fixed.
    ''' </summary>
    Dim pointA As Integer
    Dim pointB As Integer

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get

            ' Add the drop shadow flag automatically to all instances of this form
            Dim CP As CreateParams = MyBase.CreateParams
            ' OR-ing keeps every class style the base form already sets and only adds the extra
            ' bit.
            CP.ClassStyle = CP.ClassStyle Or &H20000
            Return CP

        End Get
    End Property
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The steps must run in this order because getCC fills m and encodeCC reads code4 and m,
        ' which the earlier steps set.
        If validation() = True Then
            Dim verified As Boolean = license_verification()
            If verified = True Then
                Call getCC()
                ' If no adapter gave an address, nothing is saved and no message is shown.
                If m <> "" Then
                    Call encodeCC()
                    MsgBox("Activate success", vbOKOnly, "License activation")
                    Me.Close()
                End If
            Else
                MsgBox("Invalid license key.", vbCritical, "Error")
            End If
        End If
    End Sub

    Public Function validation() As Boolean
        ' `Or` evaluates every test; any single empty key box fails before the name is checked.
        If inputA.Text = "" Or inputB.Text = "" Or inputZ.Text = "" Or inputX.Text = "" Then
            MsgBox("Invalid license key.", vbCritical, "Error")
            Return False
        ElseIf username.Text = "" Then
            MsgBox("Please insert User/Company name.", vbCritical, "Error")
            Return False
        Else
            Return True
        End If
    End Function

    Public Function license_verification() As Boolean
        status.Text = "Activating license key.."
        status.Refresh()

        Dim inputXYZ As String = inputA.Text
        Dim inputEF As String = inputB.Text
        Dim inputijk As String = inputZ.Text
        Dim inputlmn As String = inputX.Text

        ' Each array has five slots, indexes 0 to 4, and each box is read at indexes 0 to 4, so
        ' every box needs at least five characters or Substring throws.
        Dim injk(4) As String
        Dim inlmn(4) As String
        Dim inabc(4) As String
        Dim indef(4) As String

        ' Characters are interleaved across boxes: for A="ABCDE" and B="FGHIJ", injk starts "A",
        ' "E", "I", taking A[0], A[4], B[3].
        injk(0) = inputXYZ.Substring(0, 1)
        injk(1) = inputXYZ.Substring(4, 1)
        injk(2) = inputEF.Substring(3, 1)
        injk(3) = inputijk.Substring(2, 1)
        injk(4) = inputlmn.Substring(1, 1)

        inlmn(0) = inputXYZ.Substring(1, 1)
        inlmn(1) = inputEF.Substring(0, 1)
        inlmn(2) = inputEF.Substring(4, 1)
        inlmn(3) = inputijk.Substring(3, 1)
        inlmn(4) = inputlmn.Substring(2, 1)

        inabc(0) = inputXYZ.Substring(2, 1)
        inabc(1) = inputEF.Substring(1, 1)
        inabc(2) = inputijk.Substring(0, 1)
        inabc(3) = inputijk.Substring(4, 1)
        inabc(4) = inputlmn.Substring(3, 1)

        indef(0) = inputXYZ.Substring(3, 1)
        indef(1) = inputEF.Substring(2, 1)
        indef(2) = inputijk.Substring(1, 1)
        indef(3) = inputlmn.Substring(0, 1)
        indef(4) = inputlmn.Substring(4, 1)

        code1 = String.Join("", injk)
        code2 = String.Join("", inlmn)
        code3 = String.Join("", inabc)
        code4 = String.Join("", indef)

        ' The name check runs first, so a mismatch never contacts the server.
        If username_secure() = False Then
            Return False
        Else
            Return license_check()
        End If
    End Function

    Public Function license_check() As Boolean

        ' Nothing here catches exceptions, so a failed connection or an error response raises out
        ' of this method and out of the click handler.
        Dim post_request As WebRequest = WebRequest.Create("http://www.licensing.example/server/lcdb/activate.php ")

        post_request.Method = "POST"
        ' Only code4 is sent, as a single urlencoded form field.
        Dim ltr As String = "code4=" & code4
        Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(ltr)
        post_request.ContentType = "application/x-www-form-urlencoded"
        post_request.ContentLength = byteArray.Length
        Dim datastream As Stream = post_request.GetRequestStream()
        datastream.Write(byteArray, 0, byteArray.Length)
        datastream.Close()
        Dim post_servresponse As WebResponse = post_request.GetResponse()
        datastream = post_servresponse.GetResponseStream()
        Dim reader As StreamReader = New StreamReader(datastream)
        Dim post_response As String = reader.ReadToEnd()
        reader.Close()
        datastream.Close()
        post_servresponse.Close()

        ' The reply must match this text exactly, with no extra whitespace or newline, or
        ' activation is refused.
        If post_response = "Verify completed" Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function username_secure() As Boolean

        Dim inputusr As String = username.Text
        Dim nrm As String = code2 + code3

        ' The loop pads to at least 11 characters and the next step cuts to 10, so every name
        ' becomes exactly 10 characters: "Acme" becomes "Acme" plus six spaces.
        Do Until inputusr.Length >= 11
            inputusr = inputusr + " "
        Loop

        If inputusr.Length > 10 Then
            inputusr = inputusr.Substring(0, 10)
        End If

        ' Continuing the example, "Acme      " encodes to "1335777777", which must equal code2
        ' followed by code3.
        If nrm = alphabet_to_numeric(inputusr) Then
            Return True
        Else
            MsgBox("Invalid license key or user/company name.( Please use your payment name as user/company name. )", vbExclamation, "Error")
            status.Text = ""
            status.Refresh()
            Return False
        End If
    End Function

    ''' <summary>
    ''' Maps each character to one digit by alphabet position modulo 10 (A and K give 1, J and T
    ''' give 0). A space gives 7 and anything unlisted gives 2, so the output is as long as the
    ''' input.
    ''' </summary>
    Public Function alphabet_to_numeric(ByRef input As String) As String
        Dim getNum As String = ""
        Dim tx As String
        Dim input_length As Integer
        Dim st As String = ""

        input_length = input.Length
        input_length -= 1

        For counter As Integer = 0 To input_length
            tx = input.Substring(counter, 1).ToUpper

            Select Case tx
                Case "A", "K", "U"
                    getNum = "1"
                Case "B", "L", "V"
                    getNum = "2"
                Case "C", "M", "W"
                    getNum = "3"
                Case "D", "N", "X"
                    getNum = "4"
                Case "E", "O", "Y"
                    getNum = "5"
                Case "F", "P", "Z"
                    getNum = "6"
                Case "G", "Q", " "
                    getNum = "7"
                Case "H", "R"
                    getNum = "8"
                Case "I", "S"
                    getNum = "9"
                Case "J", "T"
                    getNum = "0"
                Case Else
                    getNum = "2"
            End Select

            st += getNum
        Next

        Return st
    End Function

    ''' <summary>
    ''' No return type is declared, so it returns Object. encodeCC applies CInt, so the result must
    ''' be a non-empty string of digits.
    ''' </summary>
    Private Function decodeKeyID(ByRef input As String)
        Dim tx, st As String
        Dim tempInt As Integer
        Dim rnd As New Random
        tx = ""
        st = ""

        For counter As Integer = 0 To input.Length - 1
            tempInt = rnd.Next(3)
            ' A character outside these cases leaves tx unchanged, repeating the previous digit.
            ' If it is the first character, it adds nothing. "KBMDO" gives "12345".
            Select Case input.Substring(counter, 1)
                Case "K"
                    tx = "1"
                Case "B"
                    tx = "2"
                Case "M"
                    tx = "3"
                Case "D"
                    tx = "4"
                Case "O"
                    tx = "5"
                Case "F"
                    tx = "6"
                Case "Q"
                    tx = "7"
                Case "H"
                    tx = "8"
                Case "S"
                    tx = "9"
                Case "W", "X", "Y", "Z"
                    tx = "0"
            End Select

            st &= tx
        Next

        Return st
    End Function

    Private Sub getCC()
        Try
            ' Takes the first adapter whose address text is non-empty. Any exception is swallowed,
            ' leaving m as it was.
            Dim nics() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces
            For Each adapter As NetworkInterface In nics
                m = adapter.GetPhysicalAddress().ToString
                If m <> "" Then Exit For
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub encodeCC()

        ' Uses the digits decoded from code4, so license_verification must have run first.
        Dim keyid As Integer = CInt(decodeKeyID(code4))
        Dim number As Int64
        Dim c As String = ""
        Dim ch() As Char
        Dim ch1 As Char

        ch = CType(m, Char())

        ' Keeps only decimal digit characters of the hex address. For "00A1B2C3D4E5" this gives
        ' "0012345", which parses as 12345.
        For Each ch1 In ch
            If Char.IsDigit(ch1) = True Then
                c += ch1
            End If
        Next

        ' Int64.Parse throws if the address contained no digits.
        number = Int64.Parse(c)
        ' With key id 12345, the example stores 24690 in alcc.
        number += keyid
        user = username.Text

        My.Settings.alcc = CStr(number)
        My.Settings.alcs = True
        My.Settings.alck = CStr(keyid)
        My.Settings.alct = user
        My.Settings.Save()
    End Sub

    Private Sub licenseAtv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Restores every setting to its default whenever the form opens, clearing any earlier
        ' activation until encodeCC saves again.
        My.Settings.Reset()

    End Sub

    Private Sub closeL_Click(sender As Object, e As EventArgs) Handles closeL.Click
        Me.Close()

    End Sub

    Private Sub toppanel_MouseDown(sender As Object, e As MouseEventArgs) Handles toppanel.MouseDown
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub toppanel_MouseMove(sender As Object, e As MouseEventArgs) Handles toppanel.MouseMove
        ' Acts only while the left button is held; the SizeWE cursor selects resizing by width
        ' instead of moving.
        If (MouseButtons = Windows.Forms.MouseButtons.Left) Then
            'resize
            If (Me.Cursor = Cursors.SizeWE) Then
                Me.Width = MousePosition.X - Me.Location.X
            Else
                Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)

            End If

        End If
    End Sub

    ''' <summary>
    ''' One handler serves all four key boxes, and the local m below shadows the field m.
    ''' </summary>
    Private Sub inputA_TextChanged(sender As Object, e As EventArgs) Handles inputA.TextChanged, inputB.TextChanged, inputZ.TextChanged, inputX.TextChanged
        Dim total As Integer = 0
        Dim j As Integer = inputA.Text.Substring(0).Length
        Dim k As Integer = inputB.Text.Substring(0).Length
        Dim l As Integer = inputZ.Text.Substring(0).Length
        Dim m As Integer = inputX.Text.Substring(0).Length

        total = j + k + l + m
        ' The button is enabled only when the four boxes hold exactly 20 characters in total.
        If total = 20 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub
End Class
