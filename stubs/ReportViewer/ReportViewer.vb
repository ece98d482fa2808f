' Stand-in for the Report Viewer control (Microsoft.Reporting.WinForms), which no registry here
' serves: a plain renderer with only the members the journal's report forms use. RefreshReport
' reads the .rdlc that ReportEmbeddedResource names and shows, for each row of the bound data,
' the value of each textbox of the report as its expression gives it.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits Control

        Private ReadOnly _display As New TextBox
        Private ReadOnly _localReport As New LocalReport

        Public Sub New()
            _display.Multiline = True
            _display.ReadOnly = True
            _display.ScrollBars = ScrollBars.Both
            _display.Dock = DockStyle.Fill
            Controls.Add(_display)
        End Sub

        Public Property DocumentMapWidth As Integer

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        ' The text of the report as last rendered.
        Public ReadOnly Property RenderedText As String
            Get
                ' The real ReportViewer has no RenderedText; this stub offers it to read the plain
                ' text it last produced.
                Return _display.Text
            End Get
        End Property

        ''' <summary>
        ''' In this stub the report is rendered at once, as plain text, on the calling thread; the
        ''' real control lays out the report and processes it in the background.
        ''' </summary>
        Public Sub RefreshReport()
            _display.Text = _localReport.Render()
        End Sub
    End Class

    Public Class LocalReport
        Private ReadOnly _dataSources As New Collection(Of ReportDataSource)
        Private _resource As String
        Private _assembly As Assembly

        Public ReadOnly Property DataSources As Collection(Of ReportDataSource)
            Get
                Return _dataSources
            End Get
        End Property

        ' The report is looked up in the assembly that names it.
        Public Property ReportEmbeddedResource As String
            Get
                Return _resource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(value As String)
                _resource = value
                _assembly = Assembly.GetCallingAssembly()
            End Set
        End Property

        Friend Function Render() As String
            Dim stream = If(_assembly Is Nothing OrElse _resource Is Nothing, Nothing, _assembly.GetManifestResourceStream(_resource))
            If stream Is Nothing Then
                Return "The report definition '" & _resource & "' has not been specified or was not found."
            End If
            Dim report As XDocument
            Using stream
                report = XDocument.Load(stream)
            End Using

            Dim output As New System.Text.StringBuilder
            Dim rowBoxes As New List(Of XElement)
            For Each box In report.Descendants().Where(Function(x) x.Name.LocalName = "Textbox")
                Dim expression = BoxExpression(box)
                If expression.Contains("Fields!") Then
                    rowBoxes.Add(box)
                Else
                    ' Headings and other fixed text are shown once.
                    output.AppendLine(Evaluate(expression, Nothing, box))
                End If
            Next
            output.AppendLine()

            Dim dataSetName = report.Descendants().Where(Function(x) x.Name.LocalName = "DataSet").Select(Function(x) CStr(x.Attribute("Name"))).FirstOrDefault()
            Dim source = _dataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
            If source Is Nothing Then
                Return output.ToString() & "A data source instance has not been supplied for the data source '" & dataSetName & "'."
            End If
            For Each item In Rows(source.Value)
                For Each box In rowBoxes
                    output.AppendLine(Evaluate(BoxExpression(box), item, box))
                Next
                output.AppendLine()
            Next
            Return output.ToString()
        End Function

        Private Shared Function Rows(value As Object) As IEnumerable
            If TypeOf value Is IListSource Then
                Return CType(value, IListSource).GetList()
            End If
            Return If(TryCast(value, IEnumerable), New Object() {})
        End Function

        Private Shared Function BoxExpression(box As XElement) As String
            Return String.Concat(box.Descendants().Where(Function(x) x.Name.LocalName = "Value").Select(Function(x) x.Value))
        End Function

        ' "=Fields!Name.Value" gives the row's field, "=""text""" and plain text give the text.
        Private Shared Function Evaluate(expression As String, item As Object, box As XElement) As String
            ' Only a bare =Fields!Name.Value expression is evaluated here. Any other expression,
            ' such as one joining a field and text, is shown as its literal text, whereas the real
            ' report processor evaluates full VB expressions.
            Dim field = System.Text.RegularExpressions.Regex.Match(expression, "^=\s*Fields!(\w+)\.Value\s*$")
            If field.Success Then
                Dim value = TypeDescriptor.GetProperties(item)(field.Groups(1).Value)?.GetValue(item)
                If value Is Nothing OrElse value Is DBNull.Value Then Return ""
                Dim format = box.Descendants().Where(Function(x) x.Name.LocalName = "Format").Select(Function(x) x.Value).FirstOrDefault()
                If format IsNot Nothing AndAlso TypeOf value Is IFormattable Then
                    Return CType(value, IFormattable).ToString(format, Nothing)
                End If
                Return value.ToString()
            End If
            If expression.StartsWith("=""") AndAlso expression.EndsWith("""") Then
                Return expression.Substring(2, expression.Length - 3).Replace("""""", """")
            End If
            Return expression
        End Function
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class
End Namespace
