' Stand-in for the report library's report engine: Load reads a report by its name from an XML
' report definitions file, and FixedDocumentSequence lays the report's fields out as text on one page.
Namespace C1.C1Report
    Public Class C1Report
        Private fields As New List(Of String)

        Public Sub Load(fileName As String, reportName As String)
            Dim report = XDocument.Load(fileName).Root.Elements("Report").FirstOrDefault(Function(r) CStr(r.Attribute("Name")) = reportName)
            If report Is Nothing Then Throw New ArgumentException("Report '" & reportName & "' is not in " & fileName & ".")
            fields = report.Elements("Field").Select(Function(f) f.Value).ToList()
        End Sub

        Public ReadOnly Property FixedDocumentSequence As FixedDocumentSequence
            Get
                Dim panel As New StackPanel With {.Margin = New Thickness(48)}
                For Each field In fields
                    panel.Children.Add(New TextBlock With {.Text = field})
                Next
                Dim page As New FixedPage With {.Width = 816, .Height = 1056}
                page.Children.Add(panel)
                Dim document As New FixedDocument
                document.Pages.Add(New PageContent With {.Child = page})
                Dim reference As New DocumentReference
                reference.SetDocument(document)
                Dim sequence As New FixedDocumentSequence
                sequence.References.Add(reference)
                Return sequence
            End Get
        End Property
    End Class
End Namespace
