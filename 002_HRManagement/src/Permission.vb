' Lets an operator pick a user, see that user's name and per-feature access flags as checkboxes,
' and save the flags back. Loading the form fills ComboBox1 with user IDs from UserC. Choosing an
' ID reads the Name from UserC and one row of text flags from the permission table into the
' checkboxes, and Button7 inserts or updates that row from the checkboxes. Every database step
' closes the shared connection Conn first if it is open and closes it again when done. Flags are
' stored as the strings "1" and "0", and the column-to-checkbox pairing must match between the
' read and both writes.
Imports System.Data.OleDb
Public Class Permission
    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Fills the user picker that the selection handler and Button7 both key on. Closing an open
    ''' Conn first lets the Open below succeed even if an earlier handler left it open.
    ''' </summary>
    Private Sub Permission_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Conn.State = ConnectionState.Open Then
            Conn.Close()
        End If
        ComboBox1.Items.Clear()
        Dim cmd As New OleDbCommand
        Dim dr As OleDbDataReader
        Conn.Open()
        ' DISTINCT keeps a user with several UserC rows from being listed more than once;
        ' GetString(0) expects User_ID to be a text column.
        Dim str As String = "select distinct User_ID  from UserC"
        cmd = New OleDbCommand(str, Conn)
        dr = cmd.ExecuteReader

        ' Each row adds one item, so an empty UserC table leaves the picker empty and no later
        ' handler has an ID to work with.
        While dr.Read
            ComboBox1.Items.Add(dr.GetString(0))
        End While
        dr.Close()
        cmd.Dispose()
        Conn.Close()

    End Sub

    ''' <summary>
    ''' Runs on each new pick: it shows the user's name, then loads their permission row into the
    ''' checkboxes, opening and closing Conn once per query.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If Conn.State = ConnectionState.Open Then
            Conn.Close()
        End If
        Dim cmd1 As New OleDbCommand
        Dim dr1 As OleDbDataReader
        Conn.Open()
        Dim temp1, temp2 As String
        temp1 = "Approved Pending Issue"
        temp2 = "Submitted For HR Approval"
        Dim str1 As String = "select Name  from UserC where User_ID = ?"
        cmd1 = New OleDbCommand(str1, Conn)
        ' OleDb binds ? placeholders by position, so the name given here is ignored; SelectedItem
        ' is turned into text to compare with User_ID.
        cmd1.Parameters.AddWithValue("?", Convert.ToString(ComboBox1.SelectedItem))
        dr1 = cmd1.ExecuteReader

        ' If several rows match, the last Name read wins; if none match, TextBox1 keeps the
        ' previous user's name.
        While dr1.Read

            TextBox1.Text = dr1.GetString(0)
        End While
        dr1.Close()
        cmd1.Dispose()
        Conn.Close()

        Conn.Open()
        Dim cmd As New OleDbCommand
        Dim dr As OleDbDataReader
        ' Each a holds one flag string read below; a19 is never assigned, so from column 18 onward
        ' the numbering skips it.
        Dim a1, a2, a3, a4, a5, a6, a7, a8, a9, a10, a11, a12, a13, a14, a15, a16, a17, a18, a19, a20, a21, a22, a23, a24, a25, a26, a27, a28 As String

        ' Starting every flag at "" means that when the user has no permission row, none of the
        ' "1"/"0" tests below match and every checkbox keeps what it showed before.
        a1 = ""
        a2 = ""
        a3 = ""
        a4 = ""
        a5 = ""
        a6 = ""
        a7 = ""
        a8 = ""
        a9 = ""
        a10 = ""
        a11 = ""
        a12 = ""
        a13 = ""
        a14 = ""
        a15 = ""
        a16 = ""
        a17 = ""
        a18 = ""
        a19 = ""
        a20 = ""
        a21 = ""
        a22 = ""
        a23 = ""
        a24 = ""
        a25 = ""
        a26 = ""
        a27 = ""
        a28 = ""
        ' 27 columns are read. Batch_Pross, which Button7 writes from CheckBox16, is not among
        ' them, so CheckBox16 is never set here.
        Dim str As String = "select User_Creation,User_Authentication,Permission_Setting,New_Settings,Leave_Application, Leave_Processing, Document_Application, Document_Processing, Loan_Application, Loan_Processing, Memos,Post_Vacancy,Job_Process,Final_Settlement,Change_Password,Salary_Processing,Salary_Advance,Telephone_Deduction,Time_Sheet, User_Report, Salary_Advance_Report, Loan_Report, Telephone_Deduction_Report, Salary_Report, Salary_Slip, Salary_Search, Bank_Transaction  from permission where User_ID = ?"
        cmd = New OleDbCommand(str, Conn)
        ' This filters by ComboBox1.Text, while the name query above filters by SelectedItem.
        cmd.Parameters.AddWithValue("?", ComboBox1.Text)
        dr = cmd.ExecuteReader
        ' GetString throws if a flag column holds Null or a non-text value. Column index i lands
        ' in a(i+1) up to index 17 and in a(i+2) from index 18, so Time_Sheet at index 18 goes to
        ' a20.
        While dr.Read
            a1 = dr.GetString(0)
            a2 = dr.GetString(1)
            a3 = dr.GetString(2)
            a4 = dr.GetString(3)
            a5 = dr.GetString(4)
            a6 = dr.GetString(5)
            a7 = dr.GetString(6)
            a8 = dr.GetString(7)
            a9 = dr.GetString(8)
            a10 = dr.GetString(9)
            a11 = dr.GetString(10)
            a12 = dr.GetString(11)
            a13 = dr.GetString(12)
            a14 = dr.GetString(13)
            a15 = dr.GetString(14)
            a16 = dr.GetString(15)
            a17 = dr.GetString(16)
            a18 = dr.GetString(17)
            a20 = dr.GetString(18)
            a21 = dr.GetString(19)
            a22 = dr.GetString(20)
            a23 = dr.GetString(21)
            a24 = dr.GetString(22)
            a25 = dr.GetString(23)
            a26 = dr.GetString(24)
            a27 = dr.GetString(25)
            a28 = dr.GetString(26)


        End While
        dr.Close()
        cmd.Dispose()
        Conn.Close()
        ' Each flag drives one checkbox. Only "1" or "0" changes it, and any other value leaves
        ' the box as it was. The blocks can run in any order, since each touches a different box.
        If a1 = "1" Then
            CheckBox1.Checked = True
        ElseIf a1 = "0" Then
            CheckBox1.Checked = False
        End If

        If a2 = "1" Then
            CheckBox2.Checked = True
        ElseIf a2 = "0" Then
            CheckBox2.Checked = False
        End If

        If a3 = "1" Then
            CheckBox3.Checked = True
        ElseIf a3 = "0" Then
            CheckBox3.Checked = False
        End If

        If a4 = "1" Then
            CheckBox4.Checked = True
        ElseIf a4 = "0" Then
            CheckBox4.Checked = False
        End If

        If a5 = "1" Then
            CheckBox5.Checked = True
        ElseIf a5 = "0" Then
            CheckBox5.Checked = False
        End If

        If a6 = "1" Then
            CheckBox6.Checked = True
        ElseIf a6 = "0" Then
            CheckBox6.Checked = False
        End If

        If a7 = "1" Then
            CheckBox7.Checked = True
        ElseIf a7 = "0" Then
            CheckBox7.Checked = False
        End If

        If a8 = "1" Then
            CheckBox8.Checked = True
        ElseIf a8 = "0" Then
            CheckBox8.Checked = False
        End If

        ' Columns 8 to 10 (Loan_Application, Loan_Processing, Memos) go to CheckBox26 to
        ' CheckBox28, not to CheckBox9 onward; Button7 writes them back with the same pairing.
        If a9 = "1" Then
            CheckBox26.Checked = True
        ElseIf a9 = "0" Then
            CheckBox26.Checked = False
        End If

        If a10 = "1" Then
            CheckBox27.Checked = True
        ElseIf a10 = "0" Then
            CheckBox27.Checked = False
        End If

        If a11 = "1" Then
            CheckBox28.Checked = True
        ElseIf a11 = "0" Then
            CheckBox28.Checked = False
        End If

        ' Post_Vacancy, column 11, resumes the numbered run at CheckBox9, so from a12 to a18 the
        ' checkbox number is the a number minus three.
        If a12 = "1" Then
            CheckBox9.Checked = True
        ElseIf a12 = "0" Then
            CheckBox9.Checked = False
        End If

        If a13 = "1" Then
            CheckBox10.Checked = True
        ElseIf a13 = "0" Then
            CheckBox10.Checked = False
        End If

        If a14 = "1" Then
            CheckBox11.Checked = True
        ElseIf a14 = "0" Then
            CheckBox11.Checked = False
        End If

        If a16 = "1" Then
            CheckBox13.Checked = True
        ElseIf a16 = "0" Then
            CheckBox13.Checked = False
        End If

        If a17 = "1" Then
            CheckBox14.Checked = True
        ElseIf a17 = "0" Then
            CheckBox14.Checked = False
        End If

        If a18 = "1" Then
            CheckBox15.Checked = True
        ElseIf a18 = "0" Then
            CheckBox15.Checked = False
        End If

        ' a20 holds Time_Sheet, column 18, shown in CheckBox17; from here to a28 the checkbox
        ' number is again the a number minus three, ending with Bank_Transaction in CheckBox25.
        If a20 = "1" Then
            CheckBox17.Checked = True
        ElseIf a20 = "0" Then
            CheckBox17.Checked = False
        End If

        If a21 = "1" Then
            CheckBox18.Checked = True
        ElseIf a21 = "0" Then
            CheckBox18.Checked = False
        End If

        If a22 = "1" Then
            CheckBox19.Checked = True
        ElseIf a22 = "0" Then
            CheckBox19.Checked = False
        End If

        If a23 = "1" Then
            CheckBox20.Checked = True
        ElseIf a23 = "0" Then
            CheckBox20.Checked = False
        End If

        If a24 = "1" Then
            CheckBox21.Checked = True
        ElseIf a24 = "0" Then
            CheckBox21.Checked = False
        End If

        If a25 = "1" Then
            CheckBox22.Checked = True
        ElseIf a25 = "0" Then
            CheckBox22.Checked = False
        End If

        If a26 = "1" Then
            CheckBox23.Checked = True
        ElseIf a26 = "0" Then
            CheckBox23.Checked = False
        End If

        If a27 = "1" Then
            CheckBox24.Checked = True
        ElseIf a27 = "0" Then
            CheckBox24.Checked = False
        End If

        If a28 = "1" Then
            CheckBox25.Checked = True
        ElseIf a28 = "0" Then
            CheckBox25.Checked = False
        End If

        ' a15 is Change_Password, column 14, applied last but paired with CheckBox12, which
        ' Button7 also writes to Change_Password.
        If a15 = "1" Then
            CheckBox12.Checked = True
        ElseIf a15 = "0" Then
            CheckBox12.Checked = False
        End If

    End Sub

    
    ''' <summary>
    ''' Buttons 1, 2, 4, 5 and 6 only move TabControl1 to a tab page; none of them reads or saves
    ''' data.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TabControl1.SelectedTab = TabPage2
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TabControl1.SelectedTab = TabPage3
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TabControl1.SelectedTab = TabPage4
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TabControl1.SelectedTab = TabPage5
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TabControl1.SelectedTab = TabPage6
    End Sub

    ''' <summary>
    ''' Saves the checkboxes for the chosen user. It first checks whether a permission row exists
    ''' for that ID, then either inserts a new row or updates the existing one.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Conn.State = ConnectionState.Open Then
            Conn.Close()
        End If
        ' Stops the save when the selection is empty, so no row is written without a user ID to
        ' key it.
        If ComboBox1.SelectedItem = "" Then
            MessageBox.Show("Please Select The EmployeeID And Then Press Enter")
            Exit Sub
        End If
        Conn.Open()

        Dim flag As Boolean = False
        Dim cmd As New OleDbCommand
        Dim dr As OleDbDataReader
        Dim temp As String
        temp = "select User_ID from permission WHERE  User_ID=?"
        cmd = New OleDbCommand(temp, Conn)
        cmd.Parameters.AddWithValue("?", Convert.ToString(ComboBox1.SelectedItem))
        dr = cmd.ExecuteReader

        ' One matching row is enough to choose the UPDATE branch over the INSERT.
        If dr.Read Then
            flag = True
        End If

        Conn.Close()

        If flag = False Then
            Dim cmd1 As OleDbCommand
            Conn.Open()
            ' The INSERT has no column list, so its 29 values must follow the permission table's
            ' own column order: User_ID first, then the flags in the same checkbox order as the
            ' UPDATE below, ending with CheckBox16. Convert.ToInt32 turns Checked into 1 or 0,
            ' stored as the quoted text '1' or '0', which is what the selection handler compares
            ' against.
            cmd1 = New OleDbCommand("insert into permission values(?,'" + Convert.ToInt32(CheckBox1.Checked).ToString + "','" + Convert.ToInt32(CheckBox2.Checked).ToString + "','" + Convert.ToInt32(CheckBox3.Checked).ToString + "','" + Convert.ToInt32(CheckBox4.Checked).ToString + "','" + Convert.ToInt32(CheckBox5.Checked).ToString + "','" + Convert.ToInt32(CheckBox6.Checked).ToString + "','" + Convert.ToInt32(CheckBox7.Checked).ToString + "','" + Convert.ToInt32(CheckBox8.Checked).ToString + "','" + Convert.ToInt32(CheckBox26.Checked).ToString + "','" + Convert.ToInt32(CheckBox27.Checked).ToString + "','" + Convert.ToInt32(CheckBox28.Checked).ToString + "','" + Convert.ToInt32(CheckBox9.Checked).ToString + "','" + Convert.ToInt32(CheckBox10.Checked).ToString + "','" + Convert.ToInt32(CheckBox11.Checked).ToString + "','" + Convert.ToInt32(CheckBox12.Checked).ToString + "','" + Convert.ToInt32(CheckBox13.Checked).ToString + "','" + Convert.ToInt32(CheckBox14.Checked).ToString + "','" + Convert.ToInt32(CheckBox15.Checked).ToString + "','" + Convert.ToInt32(CheckBox17.Checked).ToString + "','" + Convert.ToInt32(CheckBox18.Checked).ToString + "','" + Convert.ToInt32(CheckBox19.Checked).ToString + "','" + Convert.ToInt32(CheckBox20.Checked).ToString + "','" + Convert.ToInt32(CheckBox21.Checked).ToString + "','" + Convert.ToInt32(CheckBox22.Checked).ToString + "','" + Convert.ToInt32(CheckBox23.Checked).ToString + "','" + Convert.ToInt32(CheckBox24.Checked).ToString + "','" + Convert.ToInt32(CheckBox25.Checked).ToString + "','" + Convert.ToInt32(CheckBox16.Checked).ToString + "')", Conn)
            ' The only placeholder is the first value, so this binds User_ID.
            cmd1.Parameters.AddWithValue("?", Convert.ToString(ComboBox1.SelectedItem))
            cmd1.ExecuteNonQuery()
            MessageBox.Show("Settings Applied", "HRM", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Conn.Close()

        ElseIf flag = True Then

            Dim cmd1 As OleDbCommand
            Conn.Open()
            ' Columns are named here, so only the pairing matters. Each checkbox goes to the same
            ' column the selection handler loads it from, plus CheckBox16 to Batch_Pross; for
            ' example, a checked CheckBox26 writes Loan_Application='1'.
            cmd1 = New OleDbCommand("update permission set User_Creation='" + Convert.ToInt32(CheckBox1.Checked).ToString + "',User_Authentication='" + Convert.ToInt32(CheckBox2.Checked).ToString + "',Permission_Setting='" + Convert.ToInt32(CheckBox3.Checked).ToString + "',New_Settings='" + Convert.ToInt32(CheckBox4.Checked).ToString + "',Leave_Application='" + Convert.ToInt32(CheckBox5.Checked).ToString + "',Leave_Processing='" + Convert.ToInt32(CheckBox6.Checked).ToString + "',Document_Application='" + Convert.ToInt32(CheckBox7.Checked).ToString + "',Document_Processing='" + Convert.ToInt32(CheckBox8.Checked).ToString + "',Loan_Application='" + Convert.ToInt32(CheckBox26.Checked).ToString + "',Loan_Processing='" + Convert.ToInt32(CheckBox27.Checked).ToString + "',Memos='" + Convert.ToInt32(CheckBox28.Checked).ToString + "',Post_Vacancy='" + Convert.ToInt32(CheckBox9.Checked).ToString + "',Job_Process='" + Convert.ToInt32(CheckBox10.Checked).ToString + "',Final_Settlement='" + Convert.ToInt32(CheckBox11.Checked).ToString + "',Change_Password='" + Convert.ToInt32(CheckBox12.Checked).ToString + "',Salary_Processing='" + Convert.ToInt32(CheckBox13.Checked).ToString + "',Salary_Advance='" + Convert.ToInt32(CheckBox14.Checked).ToString + "',Telephone_Deduction='" + Convert.ToInt32(CheckBox15.Checked).ToString + "',Time_Sheet='" + Convert.ToInt32(CheckBox17.Checked).ToString + "',User_Report='" + Convert.ToInt32(CheckBox18.Checked).ToString + "',Salary_Advance_Report='" + Convert.ToInt32(CheckBox19.Checked).ToString + "',Loan_Report='" + Convert.ToInt32(CheckBox20.Checked).ToString + "',Telephone_Deduction_Report='" + Convert.ToInt32(CheckBox21.Checked).ToString + "',Salary_Report='" + Convert.ToInt32(CheckBox22.Checked).ToString + "',Salary_Slip='" + Convert.ToInt32(CheckBox23.Checked).ToString + "',Salary_Search='" + Convert.ToInt32(CheckBox24.Checked).ToString + "',Bank_Transaction='" + Convert.ToInt32(CheckBox25.Checked).ToString + "',Batch_Pross='" + Convert.ToInt32(CheckBox16.Checked).ToString + "' where User_ID=?", Conn)
            ' The flags are inlined as literals, so this binds the lone ? in the WHERE clause and
            ' only that user's row changes.
            cmd1.Parameters.AddWithValue("?", Convert.ToString(ComboBox1.SelectedItem))
            cmd1.ExecuteNonQuery()
            MessageBox.Show("Settings Updated", "HRM", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Conn.Close()
        End If

    End Sub
End Class
