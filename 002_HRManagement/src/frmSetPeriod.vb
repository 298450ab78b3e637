Imports ClassLibrary1

Public Class frmSetPeriod

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            If txtPeriod.Text.Trim = "" Then
                MessageBox.Show("Please Enter The Period", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtPeriod.Focus()
            ElseIf IsNumeric(txtPeriod.Text) = False Then
                MessageBox.Show("Period Should Be Numeric", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtPeriod.Focus()
                txtPeriod.SelectAll()
            Else
                ' The period table holds one row: the old value is deleted and the new one inserted
                ' in one transaction, so if the insert fails the old row remains.
                If Class1.conn.State = ConnectionState.Open Then Class1.conn.Close()
                ' Closing the shared connection first if it is already open means Open here does
                ' not throw on an open connection.
                Class1.conn.Open()
                Try
                    ' There is no explicit rollback: if either command throws, the Finally block
                    ' closes the connection with the transaction uncommitted.
                    Dim tr = Class1.conn.BeginTransaction()
                    Dim cmd As New OleDb.OleDbCommand("delete from period", Class1.conn) With {.Transaction = tr}
                    cmd.ExecuteNonQuery()
                    cmd = New OleDb.OleDbCommand("insert into period values(" & txtPeriod.Text & ")", Class1.conn) With {.Transaction = tr}
                    cmd.ExecuteNonQuery()
                    tr.Commit()
                Finally
                    ' The connection is closed on success and on failure alike, so the shared
                    ' connection is left closed for other code.
                    Class1.conn.Close()
                End Try
                ' This is reached only after the commit succeeds.
                txtPeriod.Text = ""
                Me.Close()
            End If
        Catch ex As Exception
            ' Database errors also land here, and the form stays open so the user can correct the
            ' period and submit again.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
