' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), a renderer that no registry
' serves for Mono. It renders no layout: RefreshReport reads the embedded report definition and, for
' each data set it declares, lists the rows of the data source of that name with the definition's
' fields, as plain read-only text. Only the members that the forms call are here.
Imports System.Text

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits System.Windows.Forms.TextBox

        Public ReadOnly Property LocalReport() As New LocalReport

        Public Sub New()
            Me.Multiline = True
            Me.ReadOnly = True
            Me.ScrollBars = System.Windows.Forms.ScrollBars.Both
        End Sub

        Public Sub RefreshReport()
            Me.Text = LocalReport.Render()
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources() As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource() As String
        Public Property EnableExternalImages() As Boolean

        Friend Function Render() As String
            Dim definition As IO.Stream = Nothing
            If ReportEmbeddedResource IsNot Nothing Then definition = GetType(LocalReport).Assembly.GetManifestResourceStream(ReportEmbeddedResource)
            If definition Is Nothing Then Return "The report definition for report '" & ReportEmbeddedResource & "' has not been specified"
            Dim report As XElement = XDocument.Load(definition).Root
            Dim rd As XNamespace = report.Name.Namespace
            Dim text As New StringBuilder
            For Each dataSet As XElement In report.Element(rd + "DataSets").Elements(rd + "DataSet")
                Dim name As String = dataSet.@Name
                Dim source As ReportDataSource = DataSources.Find(Function(s) s.Name = name)
                If source Is Nothing Then Return "A data source instance has not been supplied for the data source '" & name & "'."
                Dim fields As List(Of XElement) = dataSet.Element(rd + "Fields").Elements(rd + "Field").ToList()
                text.AppendLine(name)
                For Each row As Object In CType(source.Value, IEnumerable)
                    text.AppendLine(String.Join(" | ", fields.Select(Function(f) f.@Name & ": " & Convert.ToString(row(f.Element(rd + "DataField").Value)))))
                Next
                text.AppendLine()
            Next
            Return text.ToString()
        End Function
    End Class

    Public Class ReportDataSource
        Public Property Name() As String
        Public Property Value() As Object
    End Class
End Namespace
