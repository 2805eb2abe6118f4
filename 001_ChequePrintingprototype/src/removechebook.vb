' Deletes the cheque book chosen in chebookCB from the bankche table and marks its history_record
' rows as deleted, then refreshes the main menu and closes. chebook_load fills the combo box from
' bankche when the form loads. toppanel lets the user move the form, or resize its width, using
' offsets saved on mouse down.
Imports System.Data.SqlServerCe
Partial Public Class removechebook
    Private pointA As Integer
    Private pointB As Integer
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds the CS_DROPSHADOW window class style (0x20000) so the window draws a drop
            ' shadow.
            cp.ClassStyle = cp.ClassStyle Or &H20000
            Return cp
        End Get
    End Property
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("Are you sure want to remove this Cheque Book ? this action cannot be undo ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            remove_chebook(chebookCB.Text)
            ' deleted reads chebookCB.Text again, so the combo box must not be reloaded before it
            ' runs; chebook_load only refreshes it afterwards.
            deleted()
        End If
        ' The refresh and close run whether or not the user confirmed the removal.
        mainmenu.Form1_Load(Me, New System.EventArgs())
        chebook_load()
        Me.Close()
    End Sub
    Private Sub remove_chebook(ByRef book As String)
        Dim ConnectionString As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim sql As String = "DELETE FROM bankche WHERE cheBook=@book"
        Dim sqlconne As New SqlCeConnection
        sqlconne.ConnectionString = ConnectionString
        sqlconne.Open()
        Dim cbook As New SqlCeCommand(sql, sqlconne)
        cbook.Parameters.AddWithValue("@book", book)
        cbook.ExecuteNonQuery()
        sqlconne.Close()
    End Sub
    Private Sub chebook_load()
        Dim ConnectionString As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim query As String
        query = "SELECT * FROM bankche"
        Dim ds As DataSet = New DataSet
        Dim conne As New SqlCeConnection
        conne.ConnectionString = ConnectionString
        conne.Open()
        Dim adapter As New SqlCeDataAdapter(query, conne)
        adapter.Fill(ds, "bankche")
        ' Binds the combo box to the whole table, with the cheBook column as the visible text.
        chebookCB.DataSource = ds.Tables("bankche")
        chebookCB.DisplayMember = "cheBook"
        conne.Close()
    End Sub
    Private Sub removechebook_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        chebook_load()
    End Sub
    Private Sub deleted()
        Dim ConnectionString As String = "Data Source=|DataDirectory|\history_record_set.sdf"
        Dim query As String
        query = "UPDATE history_record SET cheBook = @newBook WHERE cheBook = @oldBook"
        Dim conne As New SqlCeConnection
        conne.ConnectionString = ConnectionString
        conne.Open()
        Dim query2 As New SqlCeCommand(query, conne)
        ' Book "ABC" is renamed "ABC [Deleted] ", with a trailing space, so past records keep a
        ' name that no longer matches any bankche row.
        query2.Parameters.AddWithValue("@newBook", chebookCB.Text & " [Deleted] ")
        query2.Parameters.AddWithValue("@oldBook", chebookCB.Text)
        query2.ExecuteNonQuery()
        conne.Close()
    End Sub
    Private Sub closeL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closeL.Click
        Me.Close()
    End Sub
    Private Sub toppanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove
        'Allow MOVING FORM
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            'Allow RESIZE
            If Me.Cursor = Cursors.SizeWE Then
                ' Only when the form's cursor is SizeWE, the right edge follows the mouse;
                ' otherwise the form moves by the offsets saved in toppanel_MouseDown.
                Me.Width() = MousePosition.X - Me.Location.X
            Else
                'Allow MOVE FORM
                Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
            End If
        End If
    End Sub

    Private Sub toppanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        ' Saves the cursor's offset from the form's top-left corner so dragging keeps the grab
        ' point under the cursor: form at (100,50), click at (130,60) gives (30,10), and a cursor
        ' at (200,80) then places the form at (170,70).
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub
End Class
