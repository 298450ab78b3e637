Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Telephone deduction report: each employee's Telephone deduction from the processed salaries
''' (SalPross1) of the month picked, shown in ReportView.
''' </summary>
Public Class TelphoneReport

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        Try
            ' The month runs from its first day up to, not including, the first day of the next.
            Dim first As Date = New Date(dtpMonth.Value.Year, dtpMonth.Value.Month, 1)
            Dim da As New OleDbDataAdapter("select Emply_ID,Name,Telephone from SalPross1 where SalaryDate >= ? and SalaryDate < ? order by Emply_ID", Conn)
            da.SelectCommand.Parameters.AddWithValue("?", first)
            da.SelectCommand.Parameters.AddWithValue("?", first.AddMonths(1))
            Dim ds As New DataSet
            da.Fill(ds, "SalPross1")

            ShowReport(Me, New ReportDocument, ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
