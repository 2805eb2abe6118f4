''' <summary>
''' Window that closes itself when adclose is clicked; its Load handler does nothing.
''' </summary>
Public Class popad

    Private Sub popad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub adclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles adclose.Click
        Me.Close()
    End Sub
End Class
