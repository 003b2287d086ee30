' Displays a report once the window has loaded: the report named by reportName is read from
' ReportsTrz.xml and its fixed document is given to the viewer, with errors shown in a message
' box.
Imports C1.C1Report
Public Class ReportViewer1
    ''' <summary>
    ''' Defines the report name.
    ''' </summary>
    Public reportName As String = "TestReport"


    Public WithEvents rep As New C1.C1Report.C1Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal _Modul As Integer, ByVal _reportName As String)
        InitializeComponent()
    End Sub
    Public Sub ShowReport()
        Try
            Dim Curdir As String = System.IO.Directory.GetCurrentDirectory()
            ' The file is looked up in the process's current working directory, so it moves if
            ' that directory changes.
            Dim FName As String = Curdir & "\ReportsTrz.xml"
            rep.Load(FName, reportName)
            c1DocumentViewer.Document = rep.FixedDocumentSequence
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ShowReport")
        End Try


    End Sub
    Private Sub ReportViewer_Loaded(ByVal sender As System.Object,
                                    ByVal e As System.Windows.RoutedEventArgs) _
                                    Handles MyBase.Loaded
        ShowReport()

    End Sub
End Class
