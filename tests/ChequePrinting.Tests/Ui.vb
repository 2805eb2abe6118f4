Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs a test as the program runs: on a thread of its own, so each test gets its own default
''' form instances (My.Forms), with a fresh copy of the shipped database as |DataDirectory| and
''' as the working folder, and with the settings at their defaults. Modal dialogs are answered
''' from a queue, and what each one said is kept in Messages.
''' </summary>
Friend NotInheritable Class Ui
    Friend Shared ReadOnly Messages As New List(Of String)
    Private Shared ReadOnly Answers As New Queue(Of String)
    Friend Shared Folder As String

    ''' <summary>
    ''' The next modal dialog gets this answer: a button's text ("Yes", "No", "OK", "Cancel"), or
    ''' the text typed into an input box. A dialog with none queued gets OK, or else Cancel or No.
    ''' </summary>
    Friend Shared Sub Answer(ParamArray texts As String())
        For Each t As String In texts
            Answers.Enqueue(t)
        Next
    End Sub

    Friend Shared Sub Run(ByVal body As Action)
        Messages.Clear()
        Answers.Clear()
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
    ''' Lets queued window messages run, as the program's message loop would.
    ''' </summary>
    Friend Shared Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Private Shared Sub AnswerDialog(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Dim answer As String = If(Answers.Count > 0, Answers.Dequeue(), Nothing)
            Dim buttons = f.Controls.OfType(Of Button)().ToList()
            Dim box As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(f)))
            ElseIf box IsNot Nothing Then
                Messages.Add(String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                If answer IsNot Nothing Then
                    box.Text = answer
                    answer = "OK"
                End If
            Else
                Messages.Add(f.Text)
            End If
            If answer Is Nothing Then
                answer = If(text IsNot Nothing AndAlso buttons.Any(Function(b) b.Text = "OK"), "OK",
                            If(buttons.Any(Function(b) b.Text = "Cancel"), "Cancel", "No"))
            End If
            Dim press As Button = buttons.First(Function(b) b.Text.Replace("&", "") = answer)
            press.PerformClick()
            Return
        Next
    End Sub
End Class
