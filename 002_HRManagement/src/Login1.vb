Imports System.Data.OleDb

Public Class Login1

    ''' <summary>
    ''' Validates id, password and user type in that order; the first empty one shows a message,
    ''' takes focus and stops. Only a complete form reaches the database.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The id is trimmed only for this check; the query matches TextBox1.Text as typed.
            If TextBox1.Text.Trim = "" Then
                MessageBox.Show("Please Enter User ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                TextBox1.Focus()
            ElseIf TextBox2.Text = "" Then
                MessageBox.Show("Please Enter Password", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                TextBox2.Focus()
            ElseIf ComboBox1.SelectedIndex = -1 Then
                MessageBox.Show("Please Select User Type", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ComboBox1.Focus()
            Else
                If Conn.State = ConnectionState.Open Then Conn.Close()
                Conn.Open()
                Dim cmd As New OleDbCommand("select User_ID from Admin1 where User_Type = ? and User_ID = ? and Password = ?", Conn)
                ' Parameters are bound in ? order: user type, id, password.
                cmd.Parameters.AddWithValue("?", ComboBox1.SelectedItem)
                cmd.Parameters.AddWithValue("?", TextBox1.Text)
                cmd.Parameters.AddWithValue("?", TextBox2.Text)
                Dim DR As OleDbDataReader = cmd.ExecuteReader()
                ' Only whether a row matched is needed; reader and Conn are closed before
                ' MDIParent1 is created.
                Dim found As Boolean = DR.HasRows
                DR.Close()
                Conn.Close()
                If found Then
                    Dim obj As New MDIParent1
                    ' Must be set before Show, because MDIParent1's Load runs then and queries
                    ' with this id.
                    obj.form1TextBoxValue = TextBox1.Text
                    obj.Show()
                    ' Hidden, not closed, so the window and its ComboBox1 selection live on;
                    ' MDIParent1's Load reads the role from Login1.ComboBox1.
                    Me.Hide()
                Else
                    MessageBox.Show("Invalid User ID or Password", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    TextBox2.Focus()
                    TextBox2.SelectAll()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Application.Exit()
    End Sub

End Class
