Imports System.Data.OleDb

Public Class CRAETEPASS

    ''' <summary>
    ''' Checks run in order: user id present, new password present, new and confirm equal; then the
    ''' stored password is read and compared before the update. The first failing step shows its
    ''' message, focuses its field and stops.
    ''' </summary>
    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        If txtUserID.Text.Trim() = "" Then
            MessageBox.Show("Please Enter User ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtUserID.Focus()
            Exit Sub
        End If
        ' Passwords are compared and stored as typed, untrimmed, so leading or trailing spaces
        ' count.
        If txtNewPass.Text = "" Then
            MessageBox.Show("Please Enter New Password", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtNewPass.Focus()
            Exit Sub
        End If
        If txtNewPass.Text <> txtConfirm.Text Then
            MessageBox.Show("New Password And Confirm Password Do Not Match", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtConfirm.Focus()
            txtConfirm.SelectAll()
            Exit Sub
        End If
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            Dim cmd As New OleDbCommand("select Password from Admin1 where User_ID=?", Conn)
            cmd.Parameters.AddWithValue("?", txtUserID.Text.Trim())
            ' ExecuteScalar gives Nothing when no Admin1 row has this id. A NULL password gives
            ' DBNull, whose ToString is an empty string, so it matches an empty old-password
            ' field.
            Dim old As Object = cmd.ExecuteScalar()
            If old Is Nothing Then
                MessageBox.Show("User ID Does Not Exist", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtUserID.Focus()
            ElseIf old.ToString() <> txtOldPass.Text Then
                MessageBox.Show("Old Password Is Wrong", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtOldPass.Focus()
                txtOldPass.SelectAll()
            Else
                ' The update reuses the open Conn, and the same trimmed id selects the row just
                ' checked.
                cmd = New OleDbCommand("update Admin1 set Password=? where User_ID=?", Conn)
                cmd.Parameters.AddWithValue("?", txtNewPass.Text)
                cmd.Parameters.AddWithValue("?", txtUserID.Text.Trim())
                cmd.ExecuteNonQuery()
                MessageBox.Show("Password Changed", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The form closes only after the update; after an unknown id or wrong old password
                ' it stays open with that field focused.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Conn.Close()
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
