' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control), compiled into the program
' off Windows, where no package serves it. It renders nothing: RefreshReport reads the RDLC named
' by ReportEmbeddedResource and lists, for each of its data sets, the rows of the data source of
' that name with the values of the report's fields.

Namespace Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _text As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}

        Public Sub New()
            Me.Controls.Add(Me._text)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport

        Public ReadOnly Property ServerReport As New ServerReport

        Public Sub Clear()
            Me._text.Text = ""
        End Sub

        ''' <summary>
        ''' Here RefreshReport reads and lists the report at once on the calling thread, whereas
        ''' ReportViewer renders it in the background.
        ''' </summary>
        Public Sub RefreshReport()
            Dim name = Me.LocalReport.ReportEmbeddedResource
            Dim report As Global.System.Xml.Linq.XDocument
            Using stream = GetType(ReportViewer).Assembly.GetManifestResourceStream(name)
                report = Global.System.Xml.Linq.XDocument.Load(stream)
            End Using
            Dim ns = report.Root.Name.Namespace
            Dim text As New Global.System.Text.StringBuilder
            For Each dataSet In report.Root.Element(ns + "DataSets").Elements(ns + "DataSet")
                Dim dataSetName = dataSet.Attribute("Name").Value
                Dim source As ReportDataSource = Nothing
                For Each candidate In Me.LocalReport.DataSources
                    If candidate.Name = dataSetName Then source = candidate
                Next
                If source Is Nothing Then
                    Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & dataSetName & "'.")
                End If
                text.AppendLine(dataSetName)
                For Each row In ListBindingHelper.GetList(source.Value)
                    Dim properties = Global.System.ComponentModel.TypeDescriptor.GetProperties(row)
                    For Each field In dataSet.Element(ns + "Fields").Elements(ns + "Field")
                        Dim dataField = field.Element(ns + "DataField").Value
                        text.AppendLine("  " & dataField & ": " & Convert.ToString(properties(dataField).GetValue(row)))
                    Next
                Next
            Next
            Me._text.Text = text.ToString()
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Global.System.Collections.ObjectModel.Collection(Of ReportDataSource)

        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String

        Public Property Value As Object
    End Class

End Namespace
