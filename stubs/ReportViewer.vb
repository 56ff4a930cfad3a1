' Stand-in for Microsoft.Reporting.WinForms, the ReportViewer control that renders .rdlc report
' definitions (not available here). Only the members frmReport uses. RefreshReport shows the report
' plainly: its parameters, then one grid per data source under the name the code gives it. Each
' subreport the report definition names raises SubreportProcessing, and the data sources the
' handler adds are shown under the subreport's name.
Imports System.Collections.ObjectModel
Imports System.IO

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits Control

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub RefreshReport()
            Controls.Clear()
            Dim page As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            LocalReport.Render(page, ClientSize.Width - 40)
            Controls.Add(page)
        End Sub

    End Class

    Public Class LocalReport

        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Event SubreportProcessing As SubreportProcessingEventHandler

        Private definition As XDocument
        Private ReadOnly subreports As New Dictionary(Of String, XDocument)
        Private ReadOnly parameters As New Dictionary(Of String, String)

        Public Sub LoadReportDefinition(report As Stream)
            definition = XDocument.Load(report)
        End Sub

        Public Sub LoadSubreportDefinition(reportName As String, report As Stream)
            subreports(reportName) = XDocument.Load(report)
        End Sub

        ''' <summary>
        ''' Every name is stored without checking it against the report definition; Microsoft's
        ''' LocalReport throws when a parameter is set that the definition does not declare.
        ''' </summary>
        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p In parameters
                Me.parameters(p.Name) = p.Value
            Next
        End Sub

        ' The elements of a report definition with the given name, whatever the RDL namespace.
        Private Shared Function Items(doc As XDocument, name As String) As IEnumerable(Of XElement)
            Return doc.Descendants.Where(Function(x) x.Name.LocalName = name)
        End Function

        Friend Sub Render(page As FlowLayoutPanel, width As Integer)
            page.Controls.Add(New Label With {.AutoSize = True, .Text = String.Join(vbCrLf, parameters.Select(Function(p) p.Key & " = " & p.Value))})
            ShowDataSources(page, DataSources, width)
            For Each subreport In Items(definition, "Subreport")
                Dim name = subreport.Elements.First(Function(x) x.Name.LocalName = "ReportName").Value
                page.Controls.Add(New Label With {.AutoSize = True, .Font = New Font(page.Font, FontStyle.Bold), .Text = "Subreport " & name})
                Dim e As New SubreportProcessingEventArgs
                If subreports.ContainsKey(name) Then RaiseEvent SubreportProcessing(Me, e)
                ShowDataSources(page, e.DataSources, width)
            Next
        End Sub

        Private Shared Sub ShowDataSources(page As FlowLayoutPanel, sources As IEnumerable(Of ReportDataSource), width As Integer)
            For Each source In sources
                page.Controls.Add(New Label With {.AutoSize = True, .Text = source.Name})
                page.Controls.Add(New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .Width = width, .Height = 160, .DataSource = source.Value})
            Next
        End Sub

    End Class

    Public Class ReportDataSource

        Public Property Name As String
        Public Property Value As Object

        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Value = dataSourceValue
        End Sub

    End Class

    Public Class ReportParameter

        Public Property Name As String
        Public Property Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub

    End Class

    Public Class SubreportProcessingEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' DataSources is the only member here; the library's event arguments also give ReportPath,
        ''' Parameters and DataSourceNames, which a handler uses to tell subreports apart.
        ''' </summary>
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

    End Class

    Public Delegate Sub SubreportProcessingEventHandler(sender As Object, e As SubreportProcessingEventArgs)

End Namespace
