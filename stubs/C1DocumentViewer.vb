' Stand-in for the report library's document viewer: WPF's own DocumentViewer under the library's name.
Namespace C1.WPF.C1Report
    Public Class C1DocumentViewer
        Inherits DocumentViewer
    End Class
End Namespace
