' Declares the designer-generated half of the main menu form: the control fields, the dispose
' logic, and some form-level state that other parts of the partial class read and write.
' Construction runs the field initializers first and then InitializeComponent, which creates and
' wires the controls declared here. The two typed table adapters are paired with their own binding
' sources. Disposal releases the designer's component container and then always hands off to the
' base Form.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math
Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mainmenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form's Dispose still runs if releasing the container
        ' throws, so the form's own resources are freed either way.
        Try
            ' disposing is True only on an explicit Dispose call, not on the finalizer path, and
            ' only then may managed objects be touched. The Nothing check covers a form whose
            ' container was never created.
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
    ''' WithEvents lets handlers in the class attach through Handles clauses. Assigning a new object
    ''' to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents closeL As System.Windows.Forms.Label
    Friend WithEvents minL As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents SummaryReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentVoucherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalysisReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SummaryReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaymentVoucherToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalysisReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents maxL As System.Windows.Forms.Label
    Friend WithEvents helpL As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents HistoryrecordBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed table adapters from the dataset's generated namespace. Each one is declared next to
    ''' the BindingSource it works with.
    ''' </summary>
    Friend WithEvents History_recordTableAdapter As Cheque_Printing__prototype.history_record_setDataSet1TableAdapters.history_recordTableAdapter
    Friend WithEvents QcountL As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents svprintQ As System.Windows.Forms.Button
    Friend WithEvents subcurrencyCB As System.Windows.Forms.ComboBox
    Friend WithEvents currencyCB As System.Windows.Forms.ComboBox
    Friend WithEvents digitstr As System.Windows.Forms.CheckBox
    Friend WithEvents FavouriteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FavouriteTableAdapter As Cheque_Printing__prototype.history_record_setDataSet1TableAdapters.favouriteTableAdapter
    Friend WithEvents deletedOption As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayeeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheBookDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VoidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CdateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheBookDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents void As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents subcurText As System.Windows.Forms.TextBox
    Friend WithEvents curText As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser

    ''' <summary>
    ''' These fields are Public, so any code holding this form can read or set them directly, with
    ''' no change notification to the form.
    ''' </summary>
    Public pvpassNo As String
    Public pvpassPayee As String
    Public pvpassAmount As Double
    Public pvpassDate As String
    Private string1 As String
    Private string2 As String
    Private selected As Integer
    ''' <summary>
    ''' The four DataSet fields stay Nothing until code assigns them, so using one earlier throws a
    ''' NullReferenceException.
    ''' </summary>
    Private ds0 As DataSet
    Private ds1 As DataSet
    Private ds2 As DataSet
    Private ds3 As DataSet
    ''' <summary>
    ''' Integers start at 0. Point and Size are structures, so the two minimize fields start as
    ''' (0,0) and (0,0) rather than Nothing.
    ''' </summary>
    Private pointA As Integer
    Private pointB As Integer
    Private minimizelocation As Point
    Private minimizesize As Size
    ''' <summary>
    ''' Public and explicitly False at construction, so outside code can change it at any time.
    ''' </summary>
    Public NEWBOOK As Boolean = False
    ''' <summary>
    ''' The New Form is created while field initializers run, which happens before the constructor
    ''' body and so before InitializeComponent. WithEvents lets Handles clauses receive its events.
    ''' </summary>
    Private WithEvents TextForm As New Form
    ''' <summary>
    ''' A class-level Dim is Private, and this Boolean starts as False.
    ''' </summary>
    Dim aeroEnabled As Boolean

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because each of them is
    ''' Nothing until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
