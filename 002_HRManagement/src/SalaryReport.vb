Imports System.Data.OleDb

''' <summary>
''' Salary report: the processed salary (SalPross1) of every employee for the month picked, shown
''' in ReportView.
''' </summary>
Public Class SalaryReport

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        Try
            ' The month runs from its first day up to, not including, the first day of the next.
            Dim first As Date = New Date(dtpMonth.Value.Year, dtpMonth.Value.Month, 1)
            Dim da As New OleDbDataAdapter("select * from SalPross1 where SalaryDate >= ? and SalaryDate < ? order by Emply_ID", Conn)
            da.SelectCommand.Parameters.AddWithValue("?", first)
            da.SelectCommand.Parameters.AddWithValue("?", first.AddMonths(1))
            Dim ds As New DataSet
            da.Fill(ds, "SalPross1")

            ShowReport(Me, New salre, ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
