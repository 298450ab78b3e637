Imports System.Data.OleDb

''' <summary>
''' Form for listing, adding and deleting rows of the Admin1 table through the shared Conn
''' connection; each handler leaves Conn closed and then rebuilds the grid.
''' </summary>
Public Class UserAdmin

    Private Sub UserAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillList(cmbUserID.Items, "select User_ID from UserC")
        FillGrid()
    End Sub

    ''' <summary>
    ''' Rebinds the grid to a fresh DataTable of User_ID and User_Type. The adapter opens Conn
    ''' itself when it is closed, and the Finally closes it even if the query fails, so later
    ''' handlers start from a closed connection.
    ''' </summary>
    Private Sub FillGrid()
        Try
            Dim dt As New DataTable
            Dim sda As New OleDbDataAdapter("select User_ID, User_Type from Admin1", Conn)
            sda.Fill(dt)
            DataGridView1.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Conn.Close()
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Only the user ID is trimmed, so a value of spaces counts as empty here, while the type
        ' and password are checked and stored exactly as typed.
        If cmbUserID.Text.Trim() = "" Then
            MessageBox.Show("Please Enter User ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbUserID.Focus()
            Exit Sub
        End If
        If cmbUserType.Text = "" Then
            MessageBox.Show("Please Enter User Type", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbUserType.Focus()
            Exit Sub
        End If
        If txtPassword.Text = "" Then
            MessageBox.Show("Please Enter Password", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtPassword.Focus()
            Exit Sub
        End If
        ' Closing first means Open is never called on an already open connection, which would
        ' throw.
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            Dim cmd As New OleDbCommand("select User_ID from Admin1 where User_ID=?", Conn)
            cmd.Parameters.AddWithValue("?", cmbUserID.Text.Trim())
            ' ExecuteScalar returns Nothing when no row matches, so any returned value means the
            ' trimmed ID already exists.
            If cmd.ExecuteScalar() IsNot Nothing Then
                MessageBox.Show("User ID Already Exists", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' OleDb binds ? markers by position, not by name, so the AddWithValue calls must
                ' stay in the column order User_Type, User_ID, Password.
                cmd = New OleDbCommand("insert into Admin1 (User_Type, User_ID, Password) values (?,?,?)", Conn)
                cmd.Parameters.AddWithValue("?", cmbUserType.Text)
                cmd.Parameters.AddWithValue("?", cmbUserID.Text.Trim())
                cmd.Parameters.AddWithValue("?", txtPassword.Text)
                cmd.ExecuteNonQuery()
                ' The inputs are cleared only after a successful insert.
                cmbUserID.Text = ""
                cmbUserType.SelectedIndex = -1
                txtPassword.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Conn.Close()
        End Try
        ' This runs after the Finally, so the grid reloads whether the insert succeeded, was
        ' refused or failed.
        FillGrid()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' There is nothing to delete when the grid has no current row, for example when Admin1 is
        ' empty.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            Dim cmd As New OleDbCommand("delete from Admin1 where User_ID=?", Conn)
            ' Cells(0) holds User_ID because FillGrid selects it as the first column; reordering
            ' that query would change which value is matched here.
            cmd.Parameters.AddWithValue("?", DataGridView1.CurrentRow.Cells(0).Value)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Conn.Close()
        End Try
        FillGrid()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
