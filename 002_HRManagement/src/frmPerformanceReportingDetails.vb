' Lets the user pick an employee and then one of that employee's recorded dates, and shows the
' matching performance reporting rows in a Crystal report. On load the employee combo gets the
' distinct IDs from the table. Choosing an ID refills the date combo from the same table. The show
' button needs both selections before it queries and binds the report.
Imports SoftwareLocker
Public Class frmPerformanceReportingDetails

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

    End Sub

    Private Sub cmbDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDate.SelectedIndexChanged

    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        If cmbEmpID.SelectedIndex = -1 Then
            MessageBox.Show("Please Select Employee ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID.Focus()
        ElseIf cmbDate.SelectedIndex = -1 Then
            MessageBox.Show("Please Select Date", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbDate.Focus()
        Else
            Try
                ' OleDb binds ? placeholders by position, so the parameters must stay in
                ' Employee_Id, Date order. The @ names play no part in matching. The date is sent
                ' as the combo text, which is the short date string built when the employee was
                ' chosen.
                Dim dta As New OleDb.OleDbDataAdapter("select * from PerformanceReportingDetails where Employee_Id = ? and Date = ?", Conn)
                dta.SelectCommand.Parameters.AddWithValue("@Employee_Id", Me.cmbEmpID.Text)
                dta.SelectCommand.Parameters.AddWithValue("@Date", Me.cmbDate.Text)
                Dim dts As New DataSet
                ' Zero matching rows is not treated as an error, so the report is still bound.
                dta.Fill(dts, "PerformanceReportingDetails")

                Dim rpt As New rptPerformanceDet
                rpt.SetDataSource(dts)
                Me.CrystalReportViewer1.ReportSource = rpt

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub frmPerformanceReportingDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim dtr As OleDb.OleDbDataReader
            Dim c As New ClassLibrary1.Class1
            Try
                ' Each row of the reader supplies one distinct Employee_Id, added in read order.
                dtr = c.getData("select distinct Employee_Id from PerformanceReportingDetails")
                While dtr.Read
                    Me.cmbEmpID.Items.Add(dtr(0))
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' dtr is still Nothing if getData throws, hence the guard. The shared conn is
                ' closed whether or not reading succeeded.
                If dtr IsNot Nothing Then dtr.Close()
                ClassLibrary1.Class1.conn.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cmbEmpID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmpID.SelectedIndexChanged
        If cmbEmpID.SelectedIndex <> -1 Then
            Try
                Dim dta As New OleDb.OleDbDataAdapter("select distinct Date from PerformanceReportingDetails where Employee_Id = ?", Conn)
                dta.SelectCommand.Parameters.AddWithValue("@Employee_Id", Me.cmbEmpID.Text)
                Dim dtt As New DataTable
                dta.Fill(dtt)
                ' The list is cleared only after Fill succeeds, so on a query error the previous
                ' employee's dates stay listed.
                Me.cmbDate.Items.Clear()
                For Each row As DataRow In dtt.Rows
                    ' Dates are shown without their time part, in the current culture's short
                    ' format.
                    Me.cmbDate.Items.Add(Convert.ToDateTime((row(0))).ToShortDateString)
                Next
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
End Class
