' Stand-in for Report Viewer (Microsoft.Reporting.WinForms), a report renderer that cannot be had
' on Linux and is not rebuilt here. It needs no report definition: RefreshReport shows, as plain
' text, the report's name, each parameter with its value and the rows of each data source, so a
' person sees what the program computed. Only the members that the program calls.

Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly _view As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Drawing.Font(Drawing.FontFamily.GenericMonospace, 9.0!)}

    Public Sub New()
        Controls.Add(_view)
    End Sub

    Public ReadOnly Property LocalReport As New LocalReport()
    Public ReadOnly Property ServerReport As New ServerReport()
    ''' <summary>
    ''' DocumentMapCollapsed and the Show flags are stored but never read, so setting them changes
    ''' nothing on screen. In the real viewer they show or hide parts of the toolbar and document
    ''' map.
    ''' </summary>
    Public Property DocumentMapCollapsed As Boolean
    Public Property ShowBackButton As Boolean = True
    Public Property ShowContextMenu As Boolean = True
    Public Property ShowCredentialPrompts As Boolean = True
    Public Property ShowDocumentMapButton As Boolean = True
    Public Property ShowFindControls As Boolean = True
    Public Property ShowParameterPrompts As Boolean = True
    Public Property ShowProgress As Boolean = True
    Public Property ShowPromptAreaButton As Boolean = True
    Public Property ShowRefreshButton As Boolean = True
    Public Property ShowStopButton As Boolean = True

    ''' <summary>
    ''' The text that RefreshReport last showed.
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return _view.Text
        End Get
        Set(ByVal value As String)
            _view.Text = value
        End Set
    End Property

    Public Sub RefreshReport()
        Dim lines As New List(Of String)
        lines.Add("Report: " & If(String.IsNullOrEmpty(LocalReport.ReportPath), LocalReport.ReportEmbeddedResource, LocalReport.ReportPath))
        For Each p As ReportParameter In LocalReport.Parameters
            lines.Add(p.Name & " = " & String.Join(", ", p.Values))
        Next
        For Each source As ReportDataSource In LocalReport.DataSources
            lines.Add("")
            lines.Add("[" & source.Name & "]")
            Dim table As DataTable = TryCast(source.Value, DataTable)
            Dim binding As BindingSource = TryCast(source.Value, BindingSource)
            If binding IsNot Nothing Then
                table = TryCast(TryCast(binding.List, DataView)?.Table, DataTable)
            End If
            If table Is Nothing Then Continue For
            Dim names As New List(Of String)
            For Each c As DataColumn In table.Columns
                names.Add(c.ColumnName)
            Next
            lines.Add(String.Join(" | ", names))
            For Each row As DataRow In table.Rows
                If row.RowState <> DataRowState.Deleted Then lines.Add(String.Join(" | ", row.ItemArray))
            Next
        Next
        Text = String.Join(Environment.NewLine, lines)
    End Sub
End Class

Public Class LocalReport
    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    Public Property ReportPath As String
    Public Property ReportEmbeddedResource As String
    Friend ReadOnly Property Parameters As New List(Of ReportParameter)

    ''' <summary>
    ''' Any name is taken, and it replaces an earlier parameter of the same name. The real
    ''' LocalReport throws for a parameter that its report definition does not declare.
    ''' </summary>
    Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
        For Each p As ReportParameter In parameters
            Me.Parameters.RemoveAll(Function(old) old.Name = p.Name)
            Me.Parameters.Add(p)
        Next
    End Sub
End Class

Public Class ServerReport
    Public Property ReportServerUrl As Uri
End Class

Public Class ReportDataSource
    Public Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal value As Object)
        Me.Name = name
        Me.Value = value
    End Sub

    Public Property Name As String
    Public Property Value As Object
End Class

Public Class ReportParameter
    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Values.Add(value)
    End Sub

    Public Property Name As String
    Public ReadOnly Property Values As New List(Of String)
End Class
