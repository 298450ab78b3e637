''' <summary>
''' Subscribes to its own Load event and CrystalReportViewer1's Load event; both handlers run no
''' code.
''' </summary>
Public Class ReportView

    Private Sub ReportView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub
End Class
