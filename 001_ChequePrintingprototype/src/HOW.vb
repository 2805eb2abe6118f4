''' <summary>
''' A window the user can drag around by its top panel, widen by dragging while the cursor shows the
''' horizontal-resize shape, and close from either of two controls.
''' </summary>
Public Class how
    ''' <summary>
    ''' Together with pointB, the mouse offset from the form's top-left corner, captured on
    ''' mouse-down; clicking at screen X 350 on a form at X 300 stores 50.
    ''' </summary>
    Dim pointA As Integer
    Dim pointB As Integer
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' OR keeps the existing class-style bits and adds 131072; it takes effect when the
            ' window handle is created.
            cp.ClassStyle = cp.ClassStyle Or 131072
            Return cp
        End Get
    End Property
    Private Sub how_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub toppanel_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseDown
        pointA = MousePosition.X - Me.Location.X
        pointB = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub toppanel_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles toppanel.MouseMove
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            ' A SizeWE cursor turns the drag into a resize, so the width becomes cursor X minus
            ' the form's left edge and the right edge follows the cursor.
            If Me.Cursor = Cursors.SizeWE Then
                Me.Width = MousePosition.X - Me.Location.X
            Else
                ' Subtracting the stored offsets keeps the grabbed point under the cursor.
                Me.Location = New Point(MousePosition.X - pointA, MousePosition.Y - pointB)
            End If
        End If
    End Sub


    Private Sub closeL_Click(sender As Object, e As EventArgs) Handles closeL.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
