' Lets the user drag acTXT around Panel1 with the left button held, keeping it centred under the
' cursor, and copies its position into acX and acY; a coordinate below zero or beyond CsizeX or
' CsizeY is written as 0 instead. Button8 raises the integer in spacingL by one, and Button9
' lowers it only while it is above zero.
Partial Public Class prntsetting
    Inherits System.Windows.Forms.Form

    Private Sub acTXT_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles acTXT.MouseMove
        If Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            acTXT.Location = Panel1.PointToClient(MousePosition) - New Point(acTXT.Width / 2, acTXT.Height / 2)
            If acTXT.Location.X < 0 Or acTXT.Location.X > CsizeX.Value Then
                acX.Value = 0
            Else
                acX.Value = acTXT.Location.X
            End If
            If acTXT.Location.Y < 0 Or acTXT.Location.Y > CsizeY.Value Then
                acY.Value = 0
            Else
                acY.Value = acTXT.Location.Y
            End If
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        spacingL.Text = (Integer.Parse(spacingL.Text) + 1).ToString
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Integer.Parse(spacingL.Text) > 0 Then spacingL.Text = (Integer.Parse(spacingL.Text) - 1).ToString
    End Sub
End Class
