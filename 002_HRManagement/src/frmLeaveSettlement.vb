' Looks up user IDs from the UserC table and shows the chosen user's name; both handlers query
' through Class1.getData and then close the shared Class1.conn connection.
Imports System.Data.OleDb
Public Class frmLeaveSettlement

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub cmbID_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbID.DropDown
        Dim ob As New ClassLibrary1.Class1
        Try

            Dim dr1 As OleDbDataReader = ob.getData("select User_ID from UserC")
            ' Clearing first keeps repeated drop-downs from listing each ID twice.
            cmbID.Items.Clear()
            While (dr1.Read())
                cmbID.Items.Add(dr1(0))
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success or failure, so the shared connection is closed either way.
            ClassLibrary1.Class1.conn.Close()
        End Try
    End Sub

    Private Sub cmbID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbID.SelectedIndexChanged
        ' An index of -1 means no item is chosen, so no query runs.
        If (cmbID.SelectedIndex <> -1) Then
            Dim objNextInstance As New ClassLibrary1.Class1

            Try
                ' Doubling single quotes keeps an ID such as O'Neil inside the SQL string literal.
                Dim drNext As OleDbDataReader = objNextInstance.getData("select Name from UserC where User_ID = '" & cmbID.Text.Replace("'", "''") & "'")

                While drNext.Read
                    ' If several rows match, the last name read is shown; if none match, txtName
                    ' keeps its old text.
                    txtName.Text = drNext(0).ToString

                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ClassLibrary1.Class1.conn.Close()
            End Try
        End If
    End Sub
End Class
