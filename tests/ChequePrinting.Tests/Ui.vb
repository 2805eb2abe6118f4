''' <summary>
''' Runs a test as the program runs: on a thread of its own, so each test gets its own default
''' form instances (My.Forms), with a fresh copy of the shipped database as |DataDirectory| and
''' as the working folder, and with the settings at their defaults. Modal dialogs are answered
''' from a queue, and what each one said is kept in Messages.
''' </summary>
Friend NotInheritable Class Ui
    Friend Shared ReadOnly Messages As New List(Of String)
    Private Shared ReadOnly Answers As New Queue(Of Object)
    Private Shared ReadOnly Seen As New HashSet(Of Form)
    Friend Shared Folder As String

    ''' <summary>
    ''' The next modal dialogs get these answers, in order: a button's text ("Yes", "No", "OK",
    ''' "Cancel") or the text typed into an input box; or an Action(Of Form) that works the next
    ''' window shown modally, one of the program's own or a library's dialog. A dialog with none
    ''' queued gets OK, or else Cancel or No.
    ''' </summary>
    Friend Shared Sub Answer(ParamArray given As Object())
        For Each a As Object In given
            Answers.Enqueue(a)
        Next
    End Sub

    ''' <summary>
    ''' Types text into a box as a user does, so its KeyUp handlers run.
    ''' </summary>
    Friend Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.End)})
    End Sub

    Friend Shared Sub Run(ByVal body As Action)
        Messages.Clear()
        Answers.Clear()
        Seen.Clear()
        Dim home As String = AppDomain.CurrentDomain.BaseDirectory
        Folder = Path.Combine(Path.GetTempPath(), "cheque-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(home, "history_record_set.sdf"), Path.Combine(Folder, "history_record_set.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.CurrentDirectory = Folder
        Cheque_Printing__prototype.My.Settings.Reset()

        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick, AddressOf AnswerDialog
                timer.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
                timer.Stop()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Dispose()
                Next
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        Environment.CurrentDirectory = home
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Clicks a control that is not a button, such as the labels that serve as buttons.
    ''' </summary>
    Friend Shared Sub Click(ByVal target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Right-clicks a grid's row, as a user does before choosing from its menu.
    ''' </summary>
    Friend Shared Sub RightClick(ByVal grid As DataGridView, ByVal row As Integer)
        GetType(DataGridView).GetMethod("OnCellMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(
            grid, {New DataGridViewCellMouseEventArgs(0, row, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0))})
    End Sub

    ''' <summary>
    ''' Works one of the program's own windows when it is shown modally.
    ''' </summary>
    Friend Shared Function Window(Of T As Form)(ByVal work As Action(Of T)) As Action(Of Form)
        Return Sub(f) work(CType(f, T))
    End Function

    Friend Shared Sub AddBook(ByVal name As String, ByVal first As String, ByVal last As String)
        Sql("INSERT INTO bankche VALUES (@p0, 'default', @p1, @p2)", name, first, last)
    End Sub

    ''' <summary>
    ''' A history row, dated and created on the given day.
    ''' </summary>
    Friend Shared Sub AddCheque(ByVal number As String, ByVal payee As String, ByVal amount As Decimal, ByVal book As String,
                                Optional ByVal day As String = "2026-12-01", Optional ByVal void As String = "0")
        Sql("INSERT INTO history_record VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p3)", number, payee, amount, day, book, void)
    End Sub

    ''' <summary>
    ''' Runs SQL on the test's database, with values as @p0, @p1, ...; gives the rows it selects.
    ''' </summary>
    Friend Shared Function Sql(ByVal text As String, ParamArray values As Object()) As DataTable
        Using cn As New System.Data.SqlServerCe.SqlCeConnection With {.ConnectionString = "Data Source=|DataDirectory|\history_record_set.sdf"}
            cn.Open()
            Dim cmd As New System.Data.SqlServerCe.SqlCeCommand(text, cn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable()
            table.Load(cmd.ExecuteReader())
            Return table
        End Using
    End Function

    ''' <summary>
    ''' Shows the main window, as the program does at its start.
    ''' </summary>
    Friend Shared Function MainWindow() As Cheque_Printing__prototype.mainmenu
        Dim form As Cheque_Printing__prototype.mainmenu = Cheque_Printing__prototype.My.MyProject.Forms.mainmenu
        form.Show()
        Pump()
        Return form
    End Function

    ''' <summary>
    ''' The first column of the rows that the SQL selects.
    ''' </summary>
    Friend Shared Function Column(ByVal text As String) As Object()
        Return Sql(text).Rows.Cast(Of DataRow)().Select(Function(r) r(0)).ToArray()
    End Function

    ''' <summary>
    ''' Lets queued window messages run, as the program's message loop would.
    ''' </summary>
    Friend Shared Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Lets window messages run until the condition holds, as a user waits for a picture to load.
    ''' </summary>
    Friend Shared Sub Until(ByVal condition As Func(Of Boolean))
        Dim limit As DateTime = DateTime.Now.AddSeconds(10)
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    Private Shared Sub AnswerDialog(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            If Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is Action(Of Form) Then
                ' A tick does not come again while its handler runs, so a timer of its own answers
                ' the dialogs that the window opens meanwhile.
                Using nested As New Windows.Forms.Timer With {.Interval = 50}
                    AddHandler nested.Tick, AddressOf AnswerDialog
                    nested.Start()
                    CType(Answers.Dequeue(), Action(Of Form))(f)
                End Using
                Return
            End If
            If f.GetType().Assembly Is GetType(Cheque_Printing__prototype.mainmenu).Assembly Then Continue For
            ' A dialog is answered from the tick after the one that first sees it, once it has set
            ' itself up.
            If Seen.Add(f) Then Continue For
            Dim answer As String = If(Answers.Count > 0 AndAlso TypeOf Answers.Peek() Is String, CStr(Answers.Peek()), Nothing)
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim opens As Boolean = buttons.Any(Function(b) b.Text = "Open")
            Dim box As Control = If(opens, f.Controls.OfType(Of ComboBox)().Last(Function(c) c.GetType() Is GetType(ComboBox)),
                                    f.Controls.OfType(Of TextBox)().FirstOrDefault())
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            Messages.Add(If(text IsNot Nothing, CStr(text.GetValue(f)),
                            If(box IsNot Nothing AndAlso Not opens, String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)), f.Text)))
            ' An answer goes to the first dialog that can take it: an input box or a file dialog takes
            ' any text, other dialogs only the text of one of their buttons.
            If answer IsNot Nothing AndAlso box IsNot Nothing Then
                box.Text = answer
                answer = If(opens, "Open", "OK")
            ElseIf Not buttons.Any(Function(b) b.Text.Replace("&", "") = answer) Then
                answer = Nothing
            End If
            If answer IsNot Nothing Then
                Answers.Dequeue()
            Else
                answer = If(text IsNot Nothing AndAlso buttons.Any(Function(b) b.Text = "OK"), "OK",
                            If(buttons.Any(Function(b) b.Text = "Cancel"), "Cancel", "No"))
            End If
            Dim press As Button = buttons.First(Function(b) b.Text.Replace("&", "") = answer)
            press.PerformClick()
            Return
        Next
    End Sub
End Class
