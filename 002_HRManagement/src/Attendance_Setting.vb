Imports System.Data.OleDb

Public Class Attendance_Setting

    Private Sub Attendance_Setting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Conn is shared; OleDbConnection.Open throws on a connection that is already open, so it
        ' is closed first.
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            ' The main window reads the same row (ID 1) at start.
            Dim cmd As New OleDbCommand("select Auto, Manual from Attend where ID=?", Conn)
            ' OLE DB binds ? placeholders in the order parameters are added; the name "?" is not
            ' used.
            cmd.Parameters.AddWithValue("?", "1")
            Dim Dr As OleDbDataReader = cmd.ExecuteReader()
            While Dr.Read
                ' ToString turns a NULL column into an empty string, so NULL leaves the radio
                ' unchecked instead of throwing. With no ID 1 row the loop never runs and both
                ' radios keep their designer state.
                rdoAuto.Checked = (Dr.Item(0).ToString() = "1")
                rdoManual.Checked = (Dr.Item(1).ToString() = "1")
            End While
            Dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Conn.Close()
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not rdoAuto.Checked And Not rdoManual.Checked Then
            MessageBox.Show("Please Select Auto or Manual", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            Dim cmd As New OleDbCommand("update Attend set Auto=?, Manual=? where ID=?", Conn)
            ' The flags are stored as text "1" or "0", the same form Load compares against.
            cmd.Parameters.AddWithValue("?", IIf(rdoAuto.Checked, "1", "0"))
            cmd.Parameters.AddWithValue("?", IIf(rdoManual.Checked, "1", "0"))
            ' Parameters follow the ? order: Auto, Manual, then ID.
            cmd.Parameters.AddWithValue("?", "1")
            cmd.ExecuteNonQuery()
            MessageBox.Show("Attendance Setting Saved", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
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
