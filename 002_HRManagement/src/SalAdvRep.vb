Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Salary advance report: the advances in SalAdv (employee, date, amount) of the employee picked,
''' or of all employees, shown in ReportView.
''' </summary>
Public Class SalAdvRep

    ''' <summary>
    ''' Runs once per load, so IDs added to UserC while this form is open appear only after it is
    ''' reopened.
    ''' </summary>
    Private Sub SalAdvRep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillList(cmbEmpID.Items, "select User_ID from UserC order by User_ID")
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        ' An ID is needed only when chkAll is off; with chkAll checked any typed ID is ignored.
        If Not chkAll.Checked And cmbEmpID.Text = "" Then
            MessageBox.Show("Please Select Employee ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID.Focus()
        Else
            Try
                Dim da As OleDbDataAdapter
                If chkAll.Checked Then
                    ' All employees' advances are grouped by Emply_ID, with each group in date
                    ' order.
                    da = New OleDbDataAdapter("select Emply_ID,Name,Sal_Date,Amount from SalAdv order by Emply_ID,Sal_Date", Conn)
                Else
                    ' The one "?" is bound by position to the typed or picked text; an ID with no
                    ' advances gives an empty table.
                    da = New OleDbDataAdapter("select Emply_ID,Name,Sal_Date,Amount from SalAdv where Emply_ID = ? order by Sal_Date", Conn)
                    da.SelectCommand.Parameters.AddWithValue("?", cmbEmpID.Text)
                End If
                Dim ds As New DataSet
                da.Fill(ds, "SalAdv")

                ' ShowReport sets the data set as the report's source and opens ReportView under
                ' this form's MDI parent.
                ShowReport(Me, New ReportDocument, ds)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
End Class
