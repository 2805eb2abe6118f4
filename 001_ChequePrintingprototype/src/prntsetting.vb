' Declares the designer-side half of a Windows Forms form: its constructor, its cleanup, the
' control fields bound to it, and a block of private and public state fields. Construction runs
' InitializeComponent and nothing else, so all form setup lives in that call. Disposal releases
' the designer's component container and then the base form. The WithEvents control fields and the
' TextForm field allow event handlers declared with Handles clauses elsewhere in the partial class
' to attach to them.
Imports System.Drawing.Text
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class prntsetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The body only calls InitializeComponent. TextForm and pen1 get their values from field
    ''' initializers, which run before this body.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the container throws.
        Try
            ' When disposing is False, the call comes from finalization, so managed objects are
            ' left alone. components can be Nothing if nothing was ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are WithEvents fields. Assigning a new control to one detaches the Handles-clause
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents datepreviewBox As System.Windows.Forms.RichTextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents formatLB As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents nLineX As System.Windows.Forms.NumericUpDown
    Friend WithEvents nLineY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents multiLine As System.Windows.Forms.CheckBox
    Friend WithEvents nLineLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents maxline As System.Windows.Forms.NumericUpDown
    Friend WithEvents amntLine As System.Windows.Forms.TextBox
    Friend WithEvents toppanel As System.Windows.Forms.Panel
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents minL As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents helpL As System.Windows.Forms.Label
    Friend WithEvents maxL As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents acPayee As System.Windows.Forms.CheckBox
    Friend WithEvents bearer As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents acY As System.Windows.Forms.NumericUpDown
    Friend WithEvents bearerY As System.Windows.Forms.NumericUpDown
    Friend WithEvents acX As System.Windows.Forms.NumericUpDown
    Friend WithEvents bearerX As System.Windows.Forms.NumericUpDown
    Friend WithEvents bearTXT As System.Windows.Forms.TextBox
    Friend WithEvents acTXT As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' A PowerPacks LineShape is drawn only inside a ShapeContainer parent, so both lines rely on
    ''' this container.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents spacingL As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label

#Region "Variables"
    Dim Ax As Integer
    Dim Ay As Integer
    Dim A2x As Integer
    Dim A2y As Integer
    Dim A3x As Integer
    Dim A3y As Integer
    Dim A4x As Integer
    Dim A4y As Integer
    Dim Cx As Integer
    Dim Cy As Integer
    Dim A1L As Integer
    Dim A3L As Integer
    Dim fonts As String
    Dim dateformat As String
    Dim lineX As String
    Dim lineY As String
    Dim LineL As String
    Dim line As String

    Dim acpX As Integer
    Dim acpY As Integer
    Dim brX As Integer
    Dim brY As Integer

    Dim dspace As Integer
    Dim pointA As Integer
    Dim pointB As Integer

    Public extension As String
    Public picture As String
    Public profile As String
    Public newpic As String
    ''' <summary>
    ''' picChange starts at 0. The string fields around it start as Nothing until something assigns
    ''' them.
    ''' </summary>
    Public picChange As Integer = 0

    Private movebox As Rectangle

    ''' <summary>
    ''' A separate Form instance is created for every prntsetting instance, before the constructor
    ''' body runs. WithEvents lets Handles TextForm handlers receive its events.
    ''' </summary>
    Private WithEvents TextForm As New Form
    ''' <summary>
    ''' Point and Size are structures, so these fields start at zero instead of Nothing and cannot
    ''' be tested for Nothing.
    ''' </summary>
    Private minimizelocation As Point
    Private minimizesize As Size

    ''' <summary>
    ''' Pens.Red is a shared system pen. Disposing it raises an exception, so pen1 must not be
    ''' disposed.
    ''' </summary>
    Dim pen1 As Pen = Pens.Red


#End Region

End Class
