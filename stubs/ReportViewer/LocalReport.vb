' Plain stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), written for TalsaVik.
' It has only the members TalsaVik's report forms use.

Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Globalization
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Text
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    ''' <summary>
    ''' The report of a ReportViewer: an .rdlc file embedded in the program, its parameter values
    ''' and its data sources. Renders as plain text.
    ''' </summary>
    Public NotInheritable Class LocalReport

        Private _resourceName As String
        Private _resourceAssembly As Assembly
        Private _definition As XElement
        Private ReadOnly _values As New Dictionary(Of String, String)(StringComparer.Ordinal)

        Friend Sub New()
            DataSources = New Collection(Of ReportDataSource)()
        End Sub

        ''' <summary>Rows for the report's DataSets, matched by name.</summary>
        Public ReadOnly Property DataSources As Collection(Of ReportDataSource)

        ''' <summary>
        ''' Manifest resource name of the .rdlc, e.g. "TalsaVik.ReportWyplatyGotowkowe.rdlc". It is
        ''' looked up first in the assembly that sets it, then in every loaded assembly.
        ''' </summary>
        Public Property ReportEmbeddedResource As String
            Get
                Return _resourceName
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(value As String)
                _resourceAssembly = Assembly.GetCallingAssembly()
                _resourceName = value
                _definition = Nothing
                _values.Clear()
            End Set
        End Property

        ''' <summary>
        ''' Sets parameter values. Throws ArgumentException, and sets none, when a name is not
        ''' declared in the report's ReportParameters (names compare case-sensitively).
        ''' </summary>
        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            If parameters Is Nothing Then Throw New ArgumentNullException(NameOf(parameters))
            Dim given = parameters.ToList()
            Dim declared = DeclaredParameterNames()
            For Each p In given
                If p Is Nothing Then Throw New ArgumentNullException(NameOf(parameters), "A parameter is Nothing.")
                If Not declared.Contains(p.Name) Then
                    Throw New ArgumentException(String.Format(CultureInfo.InvariantCulture,
                        "The report '{0}' declares no parameter named '{1}'. Declared: {2}.",
                        _resourceName, p.Name, String.Join(", ", declared)), NameOf(parameters))
                End If
            Next
            For Each p In given
                _values(p.Name) = p.Value
            Next
        End Sub

        ''' <summary>
        ''' The report as lines of text: its name; "Name: value" for each declared parameter; then,
        ''' for each DataSet, a line "DataSetName: field | field | ..." and one line per row.
        ''' </summary>
        Friend Function RenderText() As String
            ' Only the title, the parameter values and the DataSet rows come out, as lines of
            ' text. The report's Body, with its textboxes and tables, is never read, whereas
            ' Microsoft's ReportViewer lays the report out in pages.
            Dim report = Definition()
            Dim text As New StringBuilder()
            text.Append(ReportTitle()).Append(ControlChars.CrLf)
            For Each name In DeclaredParameterNames()
                Dim value As String = Nothing
                ' A parameter that was never set prints with an empty value. The DefaultValue in
                ' the .rdlc is not read, whereas Microsoft's control would apply that default or
                ' report the value as missing.
                _values.TryGetValue(name, value)
                text.Append(name).Append(": ").Append(value).Append(ControlChars.CrLf)
            Next
            For Each dataSet In Children(Child(report, "DataSets"), "DataSet")
                Dim dataSetName = CStr(dataSet.Attribute("Name"))
                Dim fields = Children(Child(dataSet, "Fields"), "Field").
                    Select(Function(f) If(Child(f, "DataField")?.Value, CStr(f.Attribute("Name")))).ToList()
                Dim source = DataSources.FirstOrDefault(Function(s) s IsNot Nothing AndAlso s.Name = dataSetName)
                ' Microsoft's control shows a missing data source as a message inside the viewer.
                ' Here the exception leaves RenderText and so reaches the caller of RefreshReport.
                If source Is Nothing Then
                    Throw New InvalidOperationException(String.Format(CultureInfo.InvariantCulture,
                        "No data source was supplied for the DataSet '{0}' of the report '{1}'.", dataSetName, _resourceName))
                End If
                text.Append(dataSetName).Append(": ").Append(String.Join(" | ", fields)).Append(ControlChars.CrLf)
                If source.Value Is Nothing Then Continue For
                Dim properties = ListBindingHelper.GetListItemProperties(source.Value)
                Dim columns = fields.Select(Function(f) FindField(properties, f, dataSetName)).ToList()
                For Each row In DirectCast(ListBindingHelper.GetList(source.Value), IEnumerable)
                    text.Append(String.Join(" | ", columns.Select(Function(c) FormatValue(c.GetValue(row))))).Append(ControlChars.CrLf)
                Next
            Next
            Return text.ToString()
        End Function

        Private Function FindField(properties As PropertyDescriptorCollection, field As String, dataSetName As String) As PropertyDescriptor
            Dim found = properties.Find(field, False)
            If found Is Nothing Then
                Throw New InvalidOperationException(String.Format(CultureInfo.InvariantCulture,
                    "The data source '{0}' has no field '{1}' that the report '{2}' uses.", dataSetName, field, _resourceName))
            End If
            Return found
        End Function

        Private Shared Function FormatValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is Date Then
                Dim d = DirectCast(value, Date)
                ' Values ignore any Format or Language set in the report. They use the invariant
                ' culture, and a Date gives yyyy-MM-dd, with HH:mm:ss added only when its time of
                ' day is not midnight.
                Return d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture)
            End If
            Dim formattable = TryCast(value, IFormattable)
            If formattable IsNot Nothing Then Return formattable.ToString(Nothing, CultureInfo.InvariantCulture)
            Return value.ToString()
        End Function

        ''' <summary>The resource name without its namespace and ".rdlc", e.g. "ReportWyplatyGotowkowe".</summary>
        Private Function ReportTitle() As String
            Dim name = _resourceName
            If name.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then name = name.Substring(0, name.Length - 5)
            Return name.Substring(name.LastIndexOf("."c) + 1)
        End Function

        Private Function DeclaredParameterNames() As List(Of String)
            Return Children(Child(Definition(), "ReportParameters"), "ReportParameter").
                Select(Function(p) CStr(p.Attribute("Name"))).ToList()
        End Function

        Private Function Definition() As XElement
            If _definition IsNot Nothing Then Return _definition
            If String.IsNullOrEmpty(_resourceName) Then
                Throw New InvalidOperationException("ReportEmbeddedResource is not set.")
            End If
            Dim candidates = New Assembly() {_resourceAssembly}.Concat(AppDomain.CurrentDomain.GetAssemblies())
            For Each asm In candidates
                If asm Is Nothing OrElse asm.IsDynamic Then Continue For
                Using stream = asm.GetManifestResourceStream(_resourceName)
                    If stream IsNot Nothing Then
                        _definition = XDocument.Load(stream).Root
                        Return _definition
                    End If
                End Using
            Next
            Throw New InvalidOperationException(String.Format(CultureInfo.InvariantCulture,
                "The embedded report '{0}' was not found in {1} or any loaded assembly.",
                _resourceName, If(_resourceAssembly?.GetName().Name, "the calling assembly")))
        End Function

        ' RDLC elements are matched by local name, so any RDL schema version reads the same.
        Private Shared Function Child(parent As XElement, name As String) As XElement
            If parent Is Nothing Then Return Nothing
            Return parent.Elements().FirstOrDefault(Function(e) e.Name.LocalName = name)
        End Function

        Private Shared Function Children(parent As XElement, name As String) As IEnumerable(Of XElement)
            If parent Is Nothing Then Return Enumerable.Empty(Of XElement)()
            Return parent.Elements().Where(Function(e) e.Name.LocalName = name)
        End Function

    End Class

End Namespace
