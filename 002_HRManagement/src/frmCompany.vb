Imports System.Data.OleDb

Public Class frmCompany
    ' The logo as stored: read from companyLogo at load, or from the file the user picks.
    Dim logo As Byte()

    Private Sub frmCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Conn is shared by the forms, and ADO.NET throws when Open is called on a connection that
        ' is already open, so it is closed first.
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            Dim cmd As New OleDbCommand("select CompanyName from company", Conn)
            ' ExecuteScalar gives Nothing when the table has no rows and DBNull for a null column,
            ' and either leaves the text box unchanged.
            Dim name As Object = cmd.ExecuteScalar()
            If name IsNot Nothing AndAlso Not IsDBNull(name) Then txtCompany.Text = name
            Dim cmd1 As New OleDbCommand("select image from companyLogo", Conn)
            Dim img As Object = cmd1.ExecuteScalar()
            If img IsNot Nothing AndAlso Not IsDBNull(img) Then
                ' Keeping the stored bytes means a later save writes the same logo back even if
                ' the user never browses.
                logo = img
                PictureBox1.Image = Image.FromStream(New IO.MemoryStream(logo))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Runs on success or failure, so the shared connection is never left open by this
            ' form.
            Conn.Close()
        End Try
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' On a read or decode error, logo is reset below so that btnSave leaves the stored
                ' logo alone.
                logo = IO.File.ReadAllBytes(OpenFileDialog1.FileName)
                PictureBox1.Image = Image.FromStream(New IO.MemoryStream(logo))
            Catch ex As Exception
                logo = Nothing
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Trim refuses a name made only of spaces, and the name is saved trimmed.
        If txtCompany.Text.Trim() = "" Then
            MessageBox.Show("Please Enter Company Name", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtCompany.Focus()
            Exit Sub
        End If
        ' Same close-then-open on the shared connection as at load.
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            ' One row each: the old name and logo are replaced.
            Dim cmd As New OleDbCommand("delete from company", Conn)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("insert into company (CompanyName) values (?)", Conn)
            cmd.Parameters.AddWithValue("?", txtCompany.Text.Trim())
            cmd.ExecuteNonQuery()
            ' With no logo loaded or picked, companyLogo is not touched, so an existing row stays.
            If logo IsNot Nothing Then
                cmd = New OleDbCommand("delete from companyLogo", Conn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("insert into companyLogo (image) values (?)", Conn)
                cmd.Parameters.AddWithValue("?", logo)
                cmd.ExecuteNonQuery()
            End If
            ' Shown only after every statement above has succeeded.
            MessageBox.Show("Company Details Saved", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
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
