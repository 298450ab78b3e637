' Builds a job description report for the employee whose ID is in Module1.empId as soon as the
' viewer loads. Three tables are filled into one DataSet. Two are filtered by that ID and Jobs is
' loaded whole.
Imports SoftwareLocker
Public Class frmPrintJobDescription

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        Try
            Dim da As New OleDb.OleDbDataAdapter("select * from jobDescription where Employee_Id = ?", Conn)
            da.SelectCommand.Parameters.AddWithValue("@Employee_Id", Module1.empId)
            Dim ds As New DataSet
            da.Fill(ds, "jobDescription")

            Dim da2 As New OleDb.OleDbDataAdapter("select * from JobDescriptionDetails where Employee_Id = ?", Conn)
            da2.SelectCommand.Parameters.AddWithValue("@Employee_Id", Module1.empId)
            da2.Fill(ds, "JobDescriptionDetails")

            ' A failure in any of the three fills skips the binding and only shows the message.
            Dim da3 As New OleDb.OleDbDataAdapter("select * from Jobs ", Conn)
            da3.Fill(ds, "Jobs")

            Dim rpt As New rptJobDescription

            rpt.SetDataSource(ds)

            Me.CrystalReportViewer1.ReportSource = rpt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
