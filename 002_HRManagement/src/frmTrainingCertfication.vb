' Prints a training certificate in three steps. Opening the training list reloads every Training
' Id, and choosing one lists the distinct employees recorded as attending it. Choosing an employee
' loads that training, its attendance rows and the matching UserC record into one DataSet, which
' the report viewer then shows. All queries use the shared connection in Class1.conn.
Imports ClassLibrary1

Public Class frmTrainingCertfication

    Private Sub cmbID_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbID.DropDown
        Dim cls As New Class1
        Try
            Dim dr As OleDb.OleDbDataReader = cls.getData("select Id from Training")
            ' Clearing before reading stops each opening of the list from repeating the ids loaded
            ' the time before.
            cmbID.Items.Clear()
            Do While dr.Read()
                cmbID.Items.Add(dr(0))
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs even when the query fails, so the shared connection is closed after the
            ' reader has been read.
            Class1.conn.Close()
        End Try
    End Sub

    Private Sub cmbID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbID.SelectedIndexChanged
        If cmbID.SelectedIndex <> -1 Then
            Dim cls As New Class1
            Dim dr As OleDb.OleDbDataReader
            ' Doubling quotes keeps the chosen Id inside the SQL string literal, so O'Neil becomes
            ' O''Neil.
            dr = cls.getData("select distinct Employee_Id from TrainingAttendance where Id = '" & Replace(cmbID.Text, "'", "''") & "'")
            cmbUserID.Items.Clear()
            Do While dr.Read()
                cmbUserID.Items.Add(dr(0))
            Loop
        Else
            cmbUserID.Items.Clear()
        End If
    End Sub

    Private Sub cmbUserID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUserID.SelectedIndexChanged
        If cmbUserID.SelectedIndex <> -1 Then
            Dim rpt As New rptTrainingCertification
            Dim ds As New DataSet
            Dim adp1 As New OleDb.OleDbDataAdapter("select * from Training where id = ?", Class1.conn)
            ' OleDb binds each ? placeholder by its position, not by this parameter name.
            adp1.SelectCommand.Parameters.AddWithValue("@id", cmbID.Text)
            adp1.Fill(ds, "Training")
            Dim adp2 As New OleDb.OleDbDataAdapter("select * from TrainingAttendance where Id = ?", Class1.conn)
            adp2.SelectCommand.Parameters.AddWithValue("@Id", cmbID.Text)
            adp2.Fill(ds, "TrainingAttendance")
            Dim adp3 As New OleDb.OleDbDataAdapter("select * from UserC where User_ID = ?", Class1.conn)
            adp3.SelectCommand.Parameters.AddWithValue("@User_ID", cmbUserID.Text)
            adp3.Fill(ds, "UserC")
            rpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = rpt
        End If
    End Sub
End Class
