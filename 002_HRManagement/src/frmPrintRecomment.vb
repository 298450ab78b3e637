' Shows the recommendation report for the employee whose ID is in Module1.tmpStrID. It loads that
' employee's Appraisal rows when the form opens. Any failure shows a message and leaves the viewer
' empty.
Imports SoftwareLocker
Public Class frmPrintRecomment

    Private Sub frmPrintRecomment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim da As New OleDb.OleDbDataAdapter("select * from Appraisal where Employee_Id = ?", Conn)
            da.SelectCommand.Parameters.AddWithValue("@Employee_Id", Module1.tmpStrID)
            Dim ds As New DataSet
            da.Fill(ds, "Appraisal")

            Dim rpt As New rptRecomendation
            rpt.SetDataSource(ds)
            Me.CrystalReportViewer1.ReportSource = rpt

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
