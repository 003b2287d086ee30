''' <summary>
''' Opens the report viewer as a modal dialog when the test button is clicked, showing any
''' exception's message in a critical message box.
''' </summary>
Public Class MainWindow

    Private Sub btnTest_Click(sender As System.Object, e As System.Windows.RoutedEventArgs) Handles btnTest.Click
        Try
            Dim frm As New ReportViewer1(10, "")
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "btnTest_Click")
        End Try

    End Sub
End Class
