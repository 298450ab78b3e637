Imports System.Data.OleDb

''' <summary>
''' Salary slip: the processed salary (SalPross1) of one employee for the month picked, shown in
''' ReportView.
''' </summary>
Public Class PaySlipRe

    Private Sub PaySlipRe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillList(cmbEmpID.Items, "select User_ID from UserC order by User_ID")
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        If cmbEmpID.Text = "" Then
            MessageBox.Show("Please Select Employee ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID.Focus()
        Else
            Try
                ' The month runs from its first day up to, not including, the first day of the next.
                Dim first As Date = New Date(dtpMonth.Value.Year, dtpMonth.Value.Month, 1)
                Dim da As New OleDbDataAdapter("select * from SalPross1 where Emply_ID = ? and SalaryDate >= ? and SalaryDate < ?", Conn)
                da.SelectCommand.Parameters.AddWithValue("?", cmbEmpID.Text)
                da.SelectCommand.Parameters.AddWithValue("?", first)
                da.SelectCommand.Parameters.AddWithValue("?", first.AddMonths(1))
                Dim ds As New DataSet
                da.Fill(ds, "SalPross1")

                ShowReport(Me, New salre, ds)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
End Class
