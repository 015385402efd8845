' Stand-in for the Microsoft report viewer (Microsoft.Reporting.WinForms), which no registry serves
' here. It renders no layout: RefreshReport loads the embedded .rdlc from the program, takes the data
' source whose name is the report's dataset name, and lists each row's field values as plain text
' inside the control. A missing report or data source shows an error text, as the real viewer does.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage
        Percent
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Private _reportEmbeddedResource As String

        ' The assembly that named the report, as the real viewer reads it from there.
        Friend ReportAssembly As Assembly

        Public ReadOnly Property DataSources As New ObjectModel.Collection(Of ReportDataSource)

        Public Property ReportEmbeddedResource As String
            Get
                Return _reportEmbeddedResource
            End Get
            <MethodImpl(MethodImplOptions.NoInlining)>
            Set(value As String)
                _reportEmbeddedResource = value
                ReportAssembly = Assembly.GetCallingAssembly()
            End Set
        End Property
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _page As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
                                                     .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}

        Public ReadOnly Property LocalReport As New LocalReport

        Public Property ZoomMode As ZoomMode

        Public Sub New()
            Controls.Add(_page)
        End Sub

        Public Sub ResetPageSettings()
        End Sub

        ''' <summary>Shows the report's rows as text; Text holds what the control shows.</summary>
        Public Sub RefreshReport()
            Text = Render()
            _page.Text = Text
        End Sub

        Private Function Render() As String
            Dim name As String = LocalReport.ReportEmbeddedResource
            Dim stream As IO.Stream = Nothing
            If name <> "" Then stream = LocalReport.ReportAssembly.GetManifestResourceStream(name)
            If stream Is Nothing Then Return "An error occurred during local report processing." & vbCrLf & "The report definition for report '" & name & "' has not been specified."
            Dim dataSet As XElement
            Using stream
                dataSet = XDocument.Load(stream).Descendants().First(Function(x) x.Name.LocalName = "DataSet")
            End Using
            Dim dataSetName As String = dataSet.Attribute("Name").Value
            Dim fields As List(Of String) = dataSet.Descendants().Where(Function(x) x.Name.LocalName = "DataField").Select(Function(x) x.Value).ToList()
            Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSetName)
            If source Is Nothing Then Return "An error occurred during local report processing." & vbCrLf & "A data source instance has not been supplied for the data source '" & dataSetName & "'."
            Dim rows As IEnumerable = If(TypeOf source.Value Is IListSource, CType(source.Value, IListSource).GetList(), CType(source.Value, IEnumerable))
            Dim text As New Text.StringBuilder(String.Join(" | ", fields) & vbCrLf)
            For Each row As Object In rows
                Dim properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(row)
                text.Append(String.Join(" | ", fields.Select(Function(f) Convert.ToString(properties(f)?.GetValue(row)))) & vbCrLf)
            Next
            Return text.ToString()
        End Function
    End Class
End Namespace
