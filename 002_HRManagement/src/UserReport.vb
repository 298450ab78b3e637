Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Employee history: the record (UserC), salary revisions (SalaryMaster) and memos (Memo) of the
''' employee picked, shown in ReportView.
''' </summary>
Public Class UserReport

    ''' <summary>
    ''' Fills the picker with every User_ID in UserC, sorted ascending, once when the form loads.
    ''' </summary>
    Private Sub UserReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillList(cmbEmpID.Items, "select User_ID from UserC order by User_ID")
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        ' An empty selection runs no query; the user gets a prompt and the focus goes back to the
        ' picker.
        If cmbEmpID.Text = "" Then
            MessageBox.Show("Please Select Employee ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID.Focus()
        Else
            Try
                Dim ds As New DataSet
                ' The three adapters fill one DataSet under the table names UserC, SalaryMaster
                ' and Memo, each filtered on the same picked ID through a positional ? parameter.
                ' Note that SalaryMaster's column is UserID, not User_ID.
                Dim da As New OleDbDataAdapter("select * from UserC where User_ID = ?", Conn)
                da.SelectCommand.Parameters.AddWithValue("?", cmbEmpID.Text)
                da.Fill(ds, "UserC")
                Dim da2 As New OleDbDataAdapter("select * from SalaryMaster where UserID = ?", Conn)
                da2.SelectCommand.Parameters.AddWithValue("?", cmbEmpID.Text)
                da2.Fill(ds, "SalaryMaster")
                Dim da3 As New OleDbDataAdapter("select * from Memo where User_ID = ?", Conn)
                da3.SelectCommand.Parameters.AddWithValue("?", cmbEmpID.Text)
                da3.Fill(ds, "Memo")

                ' The report gets a new ReportDocument and the DataSet filled above.
                ShowReport(Me, New ReportDocument, ds)
            Catch ex As Exception
                ' A failure in any fill or in the report shows only the exception text.
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
End Class
