' Shows the signed-in user's details and a grid of posts from Admin_Post, and records an
' application in Employee_Post when a row's first cell is clicked. The caller must set
' form1TextBoxValue before the form loads, because Load looks up the user in UserC with that value
' and fills the labels that the insert later reads. Conn is shared and is closed and reopened
' around each query. A click checks Employee_Post for an identical row before inserting, so a user
' can apply for the same post only once.
Imports System.Data.OleDb

Public Class Job_Promotion

    Inherits System.Windows.Forms.Form

    Private bm As BindingManagerBase
    Dim sda As OleDbDataAdapter
    ''' <summary>
    ''' ds holds the "Short" table that the grid binds to; it is cleared before each fill so that
    ''' reloading does not duplicate rows.
    ''' </summary>
    Dim ds As New DataSet
    Private Sub Job_Promotion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Calling Open on an OleDbConnection that is already open throws, so Conn is closed first
        ' in case another form left it open.
        If Conn.State = ConnectionState.Open Then Conn.Close()

        ' Any role other than these five leaves Label5 with its designer text.
        If Login1.ComboBox1.SelectedItem = "Admin" Then
            Label5.Text = "ADMINISTRATOR"
        ElseIf Login1.ComboBox1.SelectedItem = "HR" Then
            Label5.Text = "HR MANAGER"
        ElseIf Login1.ComboBox1.SelectedItem = "Employee" Then
            Label5.Text = "EMPLOYEE"
        ElseIf Login1.ComboBox1.SelectedItem = "Finance" Then
            Label5.Text = "FINANCE"
        ElseIf Login1.ComboBox1.SelectedItem = "Department_Head" Then
            Label5.Text = "DEPARTMENT_HEAD"

        End If

        Conn.Open()

        Dim com As New OleDbCommand("select User_ID,Name,Department,Profession from UserC where User_ID=?", Conn)
        ' A null user ID is sent as an empty string, which matches no user, so the four labels
        ' keep their previous text.
        com.Parameters.AddWithValue("@User_ID", If(tempvalue, String.Empty))

        Dim dr As OleDbDataReader
        dr = com.ExecuteReader
        ' If more than one row matches, the last row read sets the labels.
        While dr.Read
            Label6.Text = dr(0)
            Label2.Text = dr(1)
            Label3.Text = dr(2)
            Label4.Text = dr(3)

        End While
        dr.Close()
        Conn.Close()
        DataGridView2.Visible = True

        Conn.Open()
        sda = New OleDb.OleDbDataAdapter("select Job_Position,Job_Exp,Job_Qualf,Job_Skills,Job_Level from Admin_Post ", Conn)
        ds.Clear()
        sda.Fill(ds, "Short")
        bm = BindingContext(ds, "Short")
        DataGridView2.DataSource = ds
        DataGridView2.DataMember = "Short"
        Conn.Close()

    End Sub

    ''' <summary>
    ''' Backing field for form1TextBoxValue; it holds the user ID used by both the lookup and the
    ''' duplicate check.
    ''' </summary>
    Private tempvalue As String
    Public Property form1TextBoxValue() As String
        Get
            Return tempvalue
        End Get
        Set(ByVal Value As String)
            tempvalue = Value
        End Set
    End Property

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

        If Conn.State = ConnectionState.Open Then Conn.Close()

        ' A click on the header row gives RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub

        ' Only a click that selects column 0 acts; columns 1 to 5 are read as Job_Position through
        ' Job_Level.
        If DataGridView2.Rows(e.RowIndex).Cells(0).Selected Then

            Dim str As String
            Dim str0 As String = DataGridView2.Rows(e.RowIndex).Cells(1).Value
            Dim str1 As String = DataGridView2.Rows(e.RowIndex).Cells(2).Value
            Dim str2 As String = DataGridView2.Rows(e.RowIndex).Cells(3).Value
            Dim str3 As String = DataGridView2.Rows(e.RowIndex).Cells(4).Value
            Dim str4 As String = DataGridView2.Rows(e.RowIndex).Cells(5).Value

            Conn.Open()

            Dim checkcom As OleDbCommand
            Dim checkdr As OleDbDataReader
            Dim check As Boolean = False

            ' All six fields must match, so the same position with a different level or skills
            ' counts as a new application.
            checkcom = New OleDbCommand("select * from Employee_Post where User_ID=? and Job_Position=? and Job_Exp=? and Job_Qualf=? and Job_Skills=? and Job_Level=?", Conn)
            checkcom.Parameters.AddWithValue("@User_ID", If(tempvalue, String.Empty))
            checkcom.Parameters.AddWithValue("@Job_Position", If(str0, String.Empty))
            checkcom.Parameters.AddWithValue("@Job_Exp", If(str1, String.Empty))
            checkcom.Parameters.AddWithValue("@Job_Qualf", If(str2, String.Empty))
            checkcom.Parameters.AddWithValue("@Job_Skills", If(str3, String.Empty))
            checkcom.Parameters.AddWithValue("@Job_Level", If(str4, String.Empty))

            checkdr = checkcom.ExecuteReader

            If checkdr.Read Then

                check = True

            End If
            checkdr.Close()
            Conn.Close()


            If check = False Then


                Dim cmd As New OleDbCommand
                Conn.Open()
                ' OleDb parameters are positional and their names are ignored, so the nine values
                ' must follow Employee_Post's column order: user ID, name, department, profession,
                ' then the five post fields.
                str = " insert into Employee_Post values(?,?,?,?,?,?,?,?,?)"

                cmd = New OleDbCommand(str, Conn)
                ' Label6 is the User_ID that Load read back, while the duplicate check used
                ' tempvalue; the two match only when Load found the user.
                cmd.Parameters.AddWithValue("@User_ID", If(Label6.Text, String.Empty))
                cmd.Parameters.AddWithValue("@Name", If(Label2.Text, String.Empty))
                cmd.Parameters.AddWithValue("@Department", If(Label3.Text, String.Empty))
                cmd.Parameters.AddWithValue("@Profession", If(Label4.Text, String.Empty))
                cmd.Parameters.AddWithValue("@Job_Position", If(str0, String.Empty))
                cmd.Parameters.AddWithValue("@Job_Exp", If(str1, String.Empty))
                cmd.Parameters.AddWithValue("@Job_Qualf", If(str2, String.Empty))
                cmd.Parameters.AddWithValue("@Job_Skills", If(str3, String.Empty))
                cmd.Parameters.AddWithValue("@Job_Level", If(str4, String.Empty))
                cmd.ExecuteNonQuery()
                MessageBox.Show("Successfully Applied", "HRMS")
                cmd.Dispose()
                Conn.Close()
            Else
                MessageBox.Show("You Have Already Applied For this Post", "HRMS")
            End If
        End If

    End Sub

End Class
