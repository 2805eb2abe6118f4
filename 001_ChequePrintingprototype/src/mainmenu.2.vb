' Gives the main form a frame effect that depends on desktop composition. CreateParams calls
' CheckAeroEnabled, which sets the shared aeroEnabled flag. When the flag is off, an extra class
' style is added; when it is on, WndProc extends the frame on one message.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Data.OleDb

Imports System.Data.SqlServerCe
Imports System.Windows.Forms
Imports System.Windows.Forms.DataGridView
Imports System.Drawing


Partial Public Class mainmenu
    Inherits System.Windows.Forms.Form

    Private Sub help_function()
        ' The new form replaces TextForm, is invisible because its back colour is the transparency
        ' key and its opacity is 0, and is owned by this form.
        TextForm = New Form
        With TextForm
            .BackColor = Color.DimGray
            .TransparencyKey = Color.DimGray
            .FormBorderStyle = Windows.Forms.FormBorderStyle.None
            .ShowInTaskbar = False
            .WindowState = FormWindowState.Maximized
            .Opacity = 0
            .Show(Me)
        End With
    End Sub


    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' Refreshes aeroEnabled before the style is built, so WndProc reads a current value.
            CheckAeroEnabled()
            Dim cp As CreateParams = MyBase.CreateParams
            If Not aeroEnabled Then
                ' The style bit is OR-ed in, which keeps the other bits.
                cp.ClassStyle = cp.ClassStyle Or &H20000
                Return cp
            End If
            Return cp
        End Get
    End Property

    Protected Overrides Sub WndProc(ByRef m As Message)
        Select Case m.Msg
            Case &H85
                Dim val As Integer = 2
                ' Both DWM calls run only when composition is on.
                If aeroEnabled Then
                    NativeMethods.DwmSetWindowAttribute(Handle, 2, val, 4)
                    Dim frameMargins As New NativeStructs.MARGINS() With {
                        .bottomHeight = 1,
                        .leftWidth = 1,
                        .rightWidth = 1,
                        .topHeight = 1
                    }
                    NativeMethods.DwmExtendFrameIntoClientArea(Handle, frameMargins)
                End If
                Exit Select
        End Select
        ' Every message, including the handled one, still reaches the base handler.
        MyBase.WndProc(m)
    End Sub

    ' Check enabled
    Private Sub CheckAeroEnabled()
        ' Below major version 6, the composition query is skipped.
        If Environment.OSVersion.Version.Major >= 6 Then
            Dim enabled As Integer = 0
            Dim response As Integer = NativeMethods.DwmIsCompositionEnabled(enabled)
            aeroEnabled = (enabled = 1)
        Else
            aeroEnabled = False
        End If
    End Sub
End Class
