' A plain stand-in for the report viewer control, which no package registry here serves.
' It does not render the report layout: RefreshReport reads the embedded report definition
' (RDL XML) and lists each data set it declares, in order, with the rows of the data source
' of the same name, as plain text in a read-only TextBox (also returned by the control's Text):
'   <name> (<n> rows)                  then one line per row, values joined with " | "
'   <name>: error: no data source named '<name>' was supplied
' "Global." keeps the namespace out of the program's root namespace.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New System.Collections.ObjectModel.Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly output As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False,
                                                     .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport

        Public Sub New()
            Controls.Add(output)
        End Sub

        ' The text shown (lines separated by CR LF).
        Public Overrides Property Text As String
            Get
                Return output.Text
            End Get
            Set(value As String)
                output.Text = value
            End Set
        End Property

        Public Sub Clear()
            output.Text = ""
        End Sub

        Public Sub RefreshReport()
            Dim resName As String = LocalReport.ReportEmbeddedResource
            Dim asm As System.Reflection.Assembly = GetType(ReportViewer).Assembly
            Dim stream As System.IO.Stream = If(String.IsNullOrEmpty(resName), Nothing, asm.GetManifestResourceStream(resName))
            If stream Is Nothing Then
                Throw New InvalidOperationException("The report definition '" & resName &
                                                    "' is not an embedded resource of " & asm.GetName().Name & ".")
            End If
            Dim doc As New System.Xml.XmlDocument()
            Using stream
                doc.Load(stream)
            End Using
            Dim lines As New List(Of String)
            For Each ds As System.Xml.XmlElement In doc.SelectNodes("//*[local-name()='DataSets']/*[local-name()='DataSet']")
                Dim dsName As String = ds.GetAttribute("Name")
                Dim source As ReportDataSource = LocalReport.DataSources.FirstOrDefault(Function(s) String.Equals(s.Name, dsName, StringComparison.Ordinal))
                If source Is Nothing Then
                    lines.Add(dsName & ": error: no data source named '" & dsName & "' was supplied")
                    Continue For
                End If
                Dim rows As List(Of String) = RowLines(source.Value)
                lines.Add(dsName & " (" & rows.Count & " rows)")
                lines.AddRange(rows)
            Next
            output.Text = String.Join(vbCrLf, lines)
        End Sub

        Private Shared Function RowLines(value As Object) As List(Of String)
            Dim result As New List(Of String)
            If Not TypeOf value Is System.Collections.IEnumerable Then Return result
            For Each item As Object In DirectCast(value, System.Collections.IEnumerable)
                If TypeOf item Is DataRowView Then item = DirectCast(item, DataRowView).Row
                If TypeOf item Is DataRow Then
                    result.Add(String.Join(" | ", DirectCast(item, DataRow).ItemArray.Select(Function(v) Convert.ToString(v))))
                Else
                    result.Add(Convert.ToString(item))
                End If
            Next
            Return result
        End Function
    End Class

End Namespace
