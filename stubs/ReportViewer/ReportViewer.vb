' Renderer stand-in for Microsoft.Reporting.WinForms.ReportViewer: only the members that the program
' calls. RefreshReport reads the local .rdlc report embedded in the program and shows its table as a
' grid: the header row's texts and, for every row of the bound data source, the fields that the
' report's detail cells name.

''' <summary>
''' A control that shows the table of a local report.
''' </summary>
Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
        .AllowUserToAddRows = False, .RowHeadersVisible = False}

    Public ReadOnly Property LocalReport As New LocalReport

    Public Sub New()
        Controls.Add(grid)
    End Sub

    ''' <summary>
    ''' Reads the report again and shows the data sources' current rows.
    ''' </summary>
    Public Sub RefreshReport()
        grid.Rows.Clear()
        grid.Columns.Clear()

        Dim report = LocalReport.Load()
        Dim tablix = Named(report, "Tablix").First()
        Dim dataSetName = Named(tablix, "DataSetName").First().Value
        Dim fields = Named(Named(report, "DataSet").First(Function(d) d.Attribute("Name").Value = dataSetName), "Field").
            ToDictionary(Function(f) f.Attribute("Name").Value, Function(f) Named(f, "DataField").First().Value)
        Dim rows = Named(tablix, "TablixRow").ToList()

        For Each header In Named(rows(0), "Textbox")
            grid.Columns.Add(header.Attribute("Name").Value, Named(header, "Value").First().Value)
        Next

        Dim cells = Named(rows(1), "Textbox").ToList()
        Dim source = LocalReport.DataSources.First(Function(d) d.Name = dataSetName).Value
        For Each item In CType(source, IEnumerable)
            Dim properties = TypeDescriptor.GetProperties(item)
            grid.Rows.Add(cells.Select(Function(cell) CellText(cell, fields, properties, item)).ToArray())
        Next
    End Sub

    ''' <summary>
    ''' A detail cell's text: the field named by its "=Fields!Name.Value" expression, in the cell's
    ''' format where it has one.
    ''' </summary>
    Private Shared Function CellText(cell As XElement, fields As Dictionary(Of String, String),
                                     properties As PropertyDescriptorCollection, item As Object) As String
        Dim expression = Named(cell, "Value").First().Value
        Dim fieldName = expression.Replace("=Fields!", "").Replace(".Value", "")
        Dim value = properties(fields(fieldName)).GetValue(item)
        Dim format = Named(cell, "Format").FirstOrDefault()
        If format IsNot Nothing AndAlso TypeOf value Is IFormattable Then
            Return CType(value, IFormattable).ToString(format.Value, Nothing)
        End If
        Return Convert.ToString(value)
    End Function

    Private Shared Function Named(parent As XContainer, localName As String) As IEnumerable(Of XElement)
        Return parent.Descendants().Where(Function(e) e.Name.LocalName = localName)
    End Function
End Class

''' <summary>
''' A report that is read from a resource of the assembly that names it.
''' </summary>
Public Class LocalReport
    Private reportAssembly As Assembly
    Private resourceName As String

    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)

    Public Property ReportEmbeddedResource As String
        Get
            Return resourceName
        End Get
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
        Set(value As String)
            resourceName = value
            reportAssembly = Assembly.GetCallingAssembly()
        End Set
    End Property

    Friend Function Load() As XDocument
        Using stream = reportAssembly.GetManifestResourceStream(resourceName)
            Return XDocument.Load(stream)
        End Using
    End Function
End Class

''' <summary>
''' A named data source for a report's data set.
''' </summary>
Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class
