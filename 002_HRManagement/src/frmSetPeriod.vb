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
                Dim obj As New Class1
                ' The period table holds one row: the old value is deleted before the new one is
                ' inserted. If the insert fails, no row remains.
                obj.deleteData("delete from period")
                obj.insertData("insert into period values(" & txtPeriod.Text & ")")
                txtPeriod.Text = ""
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
