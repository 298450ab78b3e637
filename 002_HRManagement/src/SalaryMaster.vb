' Lets a user record salary components for an employee under a revision key. On load, the form
' fills the C1 combo with every User_ID from UserC. On click, Button1 checks the inputs, builds
' the revision key from the user ID and the chosen date, and inserts a SalaryMaster row only if
' that key is not already stored. Both handlers share the connection Conn, closing it first if it
' is already open, then opening it and closing it again when done.
Imports System.Data.OleDb
Public Class SalaryMaster
    Private Sub SalaryMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim j As Integer
        Dim strData(100000, 26) As String
        ' Closing first means the Open call below cannot fail because an earlier handler left the
        ' connection open.
        If (Conn.State = ConnectionState.Open) Then
            Conn.Close()
        End If
        Try
            Conn.Open()
            For i = 0 To 26
                For j = 0 To 100000
                    strData(j, i) = ""
                Next
            Next
            j = 0
            i = 0
            ' Ordering by User_ID keeps the combo list sorted; any read error is shown in a
            ' message box and leaves the list partly filled.
            Dim CMD As OleDbCommand = New OleDbCommand("select User_ID from UserC order by User_ID", Conn)
            Dim RD As OleDbDataReader
            RD = CMD.ExecuteReader
            Do While RD.Read
                C1.Items.Add(RD(0))
            Loop
            RD.Close()
        Catch MyEx As Exception
            MsgBox(MyEx.ToString)
        Finally
            Conn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in a fixed order and stop at the first failure, focusing the control that
        ' failed.
        If (C1.Text = "") Then
            MessageBox.Show("Please Select User ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            C1.Focus()
        ElseIf (basic1.Text.Trim = "") Then
            MessageBox.Show("Please Enter Basic", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            basic1.Focus()
        ElseIf (Not IsNumeric(basic1.Text)) Then
            MessageBox.Show("Basic Should Be Numeric", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            basic1.Focus()
            basic1.SelectAll()
        ElseIf (Hous1.Text.Trim = "") Then
            MessageBox.Show("Please Enter Housing Amount", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Hous1.Focus()
        ElseIf (Not IsNumeric(Hous1.Text)) Then
            MessageBox.Show("Amount Should Be Numeric", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Hous1.Focus()
            Hous1.SelectAll()
        ElseIf (Foo1.Text.Trim = "") Then
            MessageBox.Show("Please Enter Food Amount", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Foo1.Focus()
        ElseIf (Not IsNumeric(Foo1.Text)) Then
            MessageBox.Show("Amount Should Be Numeric", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Foo1.Focus()
            Foo1.SelectAll()
        ElseIf (Conv1.Text.Trim = "") Then
            MessageBox.Show("Please Enter Conveyance", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Conv1.Focus()
        ElseIf (Not IsNumeric(Conv1.Text)) Then
            MessageBox.Show("Amount Should Be Numeric", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Conv1.Focus()
            Conv1.SelectAll()
        Else
            ' The short date has no time part, so each user can have at most one revision per
            ' calendar day. A second save on the same day hits the duplicate check below.
            Rev.Text = C1.Text & Date1.Value.ToShortDateString
            If (Conn.State = ConnectionState.Open) Then
                Conn.Close()
            End If
            Conn.Open()
            Try
                Dim TT As Integer = 0
                Dim rs As OleDbCommand = New OleDbCommand("select Revision from SalaryMaster where Revision = ?", Conn)
                rs.Parameters.AddWithValue("@Revision", Rev.Text)
                Dim RD As OleDbDataReader = rs.ExecuteReader

                ' A revision counts as a duplicate if the key returns any row at all.
                If (RD.HasRows) Then
                    TT = 1

                End If
                RD.Close()


                If (TT = 0) Then

                    ' OleDb binds "?" placeholders by position, not by name. The seven values must
                    ' therefore follow the table's column order, and the "@" names are only
                    ' labels.
                    Dim CMD As OleDbCommand = New OleDbCommand("insert into SalaryMaster Values(?,?,?,?,?,?,?)", Conn)
                    CMD.Parameters.AddWithValue("@UserID", C1.SelectedItem)
                    CMD.Parameters.AddWithValue("@SalaryDate", Date1.Value.ToShortDateString)
                    CMD.Parameters.AddWithValue("@Revision", Rev.Text)
                    CMD.Parameters.AddWithValue("@Basic", basic1.Text)
                    CMD.Parameters.AddWithValue("@Housing", Hous1.Text)
                    CMD.Parameters.AddWithValue("@Food", Foo1.Text)
                    CMD.Parameters.AddWithValue("@Conveyance", Conv1.Text)
                    CMD.ExecuteNonQuery()
                    MessageBox.Show("Records Are Entered", "HRMS")
                    ' Fields are cleared only after a successful insert. The date picker and the
                    ' Rev box keep their values.
                    C1.Text = ""
                    basic1.Text = ""
                    Hous1.Text = ""
                    Foo1.Text = ""
                    Conv1.Text = ""


                Else
                    MessageBox.Show("The Same Revision ID Exist", "HRMS")
                End If
            Catch MyEx As Exception
                MessageBox.Show(MyEx.ToString)
            End Try
            ' Runs on success, on a duplicate and after a caught exception alike, so the
            ' connection is closed on each of these outcomes.
            Conn.Close()
        End If
    End Sub

    Private Sub C1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1.SelectedIndexChanged

    End Sub

End Class
