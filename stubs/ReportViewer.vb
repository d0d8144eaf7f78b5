' Stand-in for Microsoft's ReportViewer control (Microsoft.Reporting.WinForms), which no registry
' here serves. It is no report renderer: RefreshReport reads the embedded report definition (.rdlc)
' and shows, as text, each row of the bound data with the rectangles of the report's data region
' side by side and the text boxes of each rectangle one under the other.

Imports System.ComponentModel
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal = 0
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    ''' <summary>The mailing labels definition shows no parameter, so none is kept.</summary>
    Public Class ReportParameter
        Public Sub New(ByVal name As String, ByVal value As String, ByVal visible As Boolean)
        End Sub
    End Class

    Public Class LocalReport
        Implements IDisposable

        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Sub SetParameters(ByVal reportParameters As IEnumerable(Of ReportParameter))
        End Sub

        ''' <summary>
        ''' The definition is looked up in the program's manifest resources (this stand-in is built
        ''' into the program); a name not there throws, as the real viewer fails.
        ''' </summary>
        Private Function LoadDefinition() As XElement
            Using s As IO.Stream = GetType(LocalReport).Assembly.GetManifestResourceStream(ReportEmbeddedResource)
                If s IsNot Nothing Then Return XDocument.Load(s).Root
            End Using
            Throw New InvalidOperationException("The report definition for report '" & ReportEmbeddedResource & "' has not been specified.")
        End Function

        ''' <summary>
        ''' One block of lines per row of the data set the data region names: each rectangle in the
        ''' region is a column, each text box in it a line ("=Fields!X.Value" reads the column that
        ''' field X names; other values are shown as written).
        ''' </summary>
        Friend Function RenderText() As String
            Dim xReport As XElement = LoadDefinition()
            Dim fieldColumns As New Dictionary(Of String, String)
            For Each f As XElement In xReport.Descendants().Where(Function(x) x.Name.LocalName = "Field")
                fieldColumns(f.Attribute("Name").Value) = f.Elements().First(Function(x) x.Name.LocalName = "DataField").Value
            Next
            Dim region As XElement = xReport.Descendants().First(Function(x) x.Elements().Any(Function(y) y.Name.LocalName = "DataSetName"))
            Dim dataSetName As String = region.Elements().First(Function(x) x.Name.LocalName = "DataSetName").Value
            Dim source As ReportDataSource = DataSources.FirstOrDefault(Function(d) d.Name = dataSetName)
            If source Is Nothing Then Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
            Dim blocks = region.Descendants().Where(Function(x) x.Name.LocalName = "Rectangle").ToList()

            ' rows of columns of lines
            Dim rows As New List(Of List(Of String()))
            For Each item As Object In ListBindingHelper.GetList(source.Value)
                Dim cols As New List(Of String())
                For Each block As XElement In blocks
                    Dim lines As New List(Of String)
                    For Each tb As XElement In block.Descendants().Where(Function(x) x.Name.LocalName = "Textbox")
                        Dim sValue As String = tb.Elements().First(Function(x) x.Name.LocalName = "Value").Value
                        Dim m As Match = Regex.Match(sValue, "^=Fields!(\w+)\.Value$")
                        If m.Success Then
                            sValue = Convert.ToString(TypeDescriptor.GetProperties(item)(fieldColumns(m.Groups(1).Value)).GetValue(item))
                        End If
                        lines.AddRange(sValue.Replace(vbCr, "").Split(CChar(vbLf)).Select(Function(l) l.TrimEnd()))
                    Next
                    cols.Add(lines.ToArray())
                Next
                rows.Add(cols)
            Next

            Dim width As Integer = rows.SelectMany(Function(r) r).SelectMany(Function(c) c).Select(Function(l) l.Length).DefaultIfEmpty(0).Max() + 4
            Dim sb As New StringBuilder
            For Each cols As List(Of String()) In rows
                For i As Integer = 0 To cols.Max(Function(c) c.Length) - 1
                    Dim n As Integer = i
                    sb.Append(String.Concat(cols.Select(Function(c) If(n < c.Length, c(n), "").PadRight(width))).TrimEnd() & vbCrLf)
                Next
                sb.Append(vbCrLf)
            Next
            Return sb.ToString()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            DataSources.Clear()
        End Sub
    End Class

    ''' <summary>
    ''' Shows the report as text in a read-only text box that fills the control.
    ''' </summary>
    Public Class ReportViewer
        Inherits System.Windows.Forms.Control

        Public ReadOnly Property LocalReport As New LocalReport
        ' There is no tool bar here.
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ShowZoomControl As Boolean = True

        Private txtReport As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
            .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0!)}

        Public Sub New()
            Controls.Add(txtReport)
        End Sub

        ''' <summary>
        ''' The text layout is the only one here.
        ''' </summary>
        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
        End Sub

        Public Sub RefreshReport()
            txtReport.Text = LocalReport.RenderText()
        End Sub
    End Class

End Namespace
