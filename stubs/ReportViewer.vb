' Stand-in for Microsoft.Reporting.WinForms (ReportViewer, LocalReport, ReportDataSource,
' ReportParameter, ...) from the Microsoft.ReportingServices.ReportViewerControl.Winforms package.
' It renders no layout: RefreshReport reads the .rdlc at ReportPath for its dataset and parameter
' names, then shows the parameters and, per dataset, the rows bound to it in a grid.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class LocalProcessingException
        Inherits Exception
        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New StringCollection

        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Sub New(name As String, value As String)
            Me.Name = name
            Values.Add(value)
        End Sub
        Public Sub New(name As String, values As String())
            Me.Name = name
            Me.Values.AddRange(values)
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ''' <summary>A DataTable, DataView, BindingSource, IList or other IEnumerable of rows.</summary>
        Public Property Value As Object

        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)

        Default Public Overloads ReadOnly Property Item(name As String) As ReportDataSource
            Get
                Return Me.FirstOrDefault(Function(d) String.Equals(d.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class LocalReport
        Public Property ReportPath As String = ""
        Public ReadOnly Property DataSources As New ReportDataSourceCollection
        ''' <summary>Parameter values set so far, by name.</summary>
        Friend ReadOnly Parameters As New Dictionary(Of String, ReportParameter)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Dataset and parameter names of the report at ReportPath; LocalProcessingException if it can't be read.</summary>
        Friend Function ReadDefinition(ByRef dataSets As List(Of String), ByRef paramNames As List(Of String)) As Boolean
            Dim doc As XDocument
            Try
                doc = XDocument.Load(ReportPath)
            Catch ex As Exception
                Throw New LocalProcessingException("An error occurred during local report processing. The report definition for report '" &
                                                   ReportPath & "' has not been specified: " & ex.Message, ex)
            End Try
            dataSets = Names(doc, "DataSet")
            paramNames = Names(doc, "ReportParameter")
            Return True
        End Function

        Private Shared Function Names(doc As XDocument, element As String) As List(Of String)
            Return doc.Descendants().Where(Function(x) x.Name.LocalName = element AndAlso x.Attribute("Name") IsNot Nothing).
                Select(Function(x) x.Attribute("Name").Value).ToList()
        End Function

        ''' <summary>Sets parameter values; each name must be a parameter of the report.</summary>
        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            Dim ds As List(Of String) = Nothing, pn As List(Of String) = Nothing
            ReadDefinition(ds, pn)
            For Each p In parameters
                If Not pn.Contains(p.Name, StringComparer.OrdinalIgnoreCase) Then
                    Throw New LocalProcessingException("An error occurred during local report processing.",
                        New ArgumentException("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report."))
                End If
                Me.Parameters(p.Name) = p
            Next
        End Sub

        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters({parameter})
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        ''' <summary>
        ''' Here the default is Local, while the real ReportViewer starts in Remote mode.
        ''' </summary>
        Public Property ProcessingMode As ProcessingMode = ProcessingMode.Local
        Public ReadOnly Property LocalReport As New LocalReport
        Public Property DocumentMapCollapsed As Boolean
        Public ReadOnly Property DisplayMode As DisplayMode = DisplayMode.Normal
        Private ReadOnly page As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True,
            .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Drawing.Color.White}

        Public Sub New()
            Controls.Add(page)
            AddHandler page.Resize, Sub() FitWidths()
        End Sub

        Public Sub SetDisplayMode(mode As DisplayMode)
            ' This only stores the mode, and the stub shows the same grids in either mode. The
            ' real viewer switches its view to print layout.
            _DisplayMode = mode
        End Sub

        ''' <summary>Shows the bound data of the report at LocalReport.ReportPath; errors appear as text in the viewer.</summary>
        Public Sub RefreshReport()
            ' This runs synchronously on the calling thread. The real ReportViewer processes a
            ' local report in the background and raises RenderingComplete when it finishes.
            page.SuspendLayout()
            For Each c As Control In page.Controls.Cast(Of Control)().ToList()
                c.Dispose()
            Next
            Try
                If String.IsNullOrEmpty(LocalReport.ReportPath) Then Return
                Dim dataSets As List(Of String) = Nothing, paramNames As List(Of String) = Nothing
                LocalReport.ReadDefinition(dataSets, paramNames)
                AddLabel(Global.System.IO.Path.GetFileNameWithoutExtension(LocalReport.ReportPath), True)
                Dim ps = paramNames.Select(Function(n) n & " = " & If(LocalReport.Parameters.ContainsKey(n),
                    String.Join(", ", LocalReport.Parameters(n).Values.Cast(Of String)()), "(not set)"))
                If ps.Any() Then AddLabel("Parameters: " & String.Join("; ", ps), False)
                For Each dsName In dataSets
                    Dim src = LocalReport.DataSources(dsName)
                    If src Is Nothing Then
                        AddLabel("A data source instance has not been supplied for the data source '" & dsName & "'.", False).ForeColor = Drawing.Color.Red
                        Continue For
                    End If
                    Dim data = Bindable(src.Value)
                    Dim grid As New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                        .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells,
                        .BackgroundColor = Drawing.Color.White}
                    Dim list = TryCast(ListBindingHelper.GetList(data), IList)
                    Dim rows = If(list Is Nothing, 0, list.Count)
                    AddLabel(dsName & " (" & rows & " rows)", True)
                    page.Controls.Add(grid)
                    grid.DataSource = data
                    grid.Height = Math.Min(400, grid.ColumnHeadersHeight + Math.Max(1, rows) * grid.RowTemplate.Height + 4)
                Next
            Catch ex As Exception
                Dim inner = ex.InnerException
                AddLabel(ex.Message & If(inner Is Nothing OrElse ex.Message.Contains(inner.Message), "", " " & inner.Message), False).ForeColor = Drawing.Color.Red
            Finally
                FitWidths()
                page.ResumeLayout()
            End Try
        End Sub

        Private Function AddLabel(text As String, bold As Boolean) As Label
            Dim l As New Label With {.Text = text, .AutoSize = True, .Margin = New Padding(6, 8, 6, 2)}
            If bold Then l.Font = New Font(Font, FontStyle.Bold)
            page.Controls.Add(l)
            Return l
        End Function

        ''' <summary>DataTable/DataView/BindingSource/IList bind as they are; any other IEnumerable is listed first.</summary>
        Private Shared Function Bindable(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is Global.System.ComponentModel.IListSource OrElse TypeOf value Is IList Then Return value
            If TypeOf value Is IEnumerable Then
                Dim items As New ArrayList()
                For Each o In DirectCast(value, IEnumerable)
                    items.Add(o)
                Next
                Return items
            End If
            Return New ArrayList From {value}
        End Function

        Private Sub FitWidths()
            For Each c As Control In page.Controls
                If TypeOf c Is DataGridView Then c.Width = Math.Max(100, page.ClientSize.Width - 14)
            Next
        End Sub
    End Class
End Namespace
