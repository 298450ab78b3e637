' Lets a reviewer approve or reject document requests from users in their own department, stored
' in an OLE DB database. On load, the form looks up the reviewer's department in UserC, using the
' ID passed in through form1TextBoxValue. It then lists in ComboBox1 each Status_Details user from
' that department. Choosing a user fills ListBox1 with that user's requests and shows their
' details. Choosing a request shows its status and decides whether Button2 (reject) is offered.
' Button1 approves, Button2 rejects, and each rereads the stored status into Label4; every
' database step opens and closes the shared Conn around its own command.
Imports System.Data.OleDb
Public Class AdminDocument
    ''' <summary>
    ''' Holds the command text for whichever query a handler is about to run; each handler
    ''' overwrites it before use, so no value carries from one handler to another.
    ''' </summary>
    Dim sql As String
    Dim bm As BindingManagerBase


    ''' <summary>
    ''' Must run after form1TextBoxValue has been set, because tempvalue is the User_ID used to find
    ''' the reviewer's department. If tempvalue is Nothing, an empty string is bound instead.
    ''' </summary>
    Private Sub AdminDocument_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Conn is shared by every handler, so it is closed first in case it was left open; calling
        ' Open on a connection that is already open throws.
        If Conn.State = ConnectionState.Open Then Conn.Close()

        Dim cmd As New OleDbCommand, cmd1 As OleDbCommand
        Dim da As OleDbDataReader
        Dim tempuservalue As String = ""


        Conn.Open()
        sql = "select Department from UserC where User_ID=?"

        cmd = New OleDbCommand(sql, Conn)
        cmd.Parameters.AddWithValue("?", If(tempvalue, ""))
        da = cmd.ExecuteReader
        ' Only the first matching row is read; with no match, tempuservalue stays empty and only
        ' rows whose Department equals the empty string would be listed below.
        If da.Read Then tempuservalue = da.GetString(0)
        da.Close()
        cmd.Dispose()
        Conn.Close()


        ComboBox1.Items.Clear()
        cmd1 = New OleDbCommand
        Conn.Open()
        ' Distinct applies to the User_ID and Department pair, so a user with many requests in one
        ' department is listed once, and the department filter is applied in the loop rather than
        ' in SQL.
        sql = "select distinct User_ID,Department from Status_Details"

        cmd1 = New OleDbCommand(sql, Conn)
        da = cmd1.ExecuteReader
        Dim tempstring As String

        While da.Read
            tempstring = da.GetString(1)
            ' The prefix "Request From " is 13 characters long, which is why every later handler
            ' recovers the User_ID with Substring(13); for example, "Request From E042" yields
            ' "E042".
            If tempstring = tempuservalue Then ComboBox1.Items.Add("Request From " & da.GetString(0))
        End While

        da.Close()
        cmd1.Dispose()
        Conn.Close()

    End Sub

    Private Sub dataGridView1_CellClick(ByVal sender As Object, _
    ByVal e As DataGridViewCellEventArgs)

    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView1_CellContextMenuStripChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    Private Sub DataGridView1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Without a selected user there is nothing to act on; a missing ListBox1 selection is
        ' bound as an empty string instead.
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub

        If Conn.State = ConnectionState.Open Then Conn.Close()
        Dim cmd As New OleDbCommand
        Dim er As OleDbDataReader
        Dim str As String = ""

        Conn.Open()
        sql = "select status from Status_Details where  User_ID=? and request=?"

        cmd = New OleDbCommand(sql, Conn)
        cmd.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
        cmd.Parameters.AddWithValue("?", If(ListBox1.SelectedItem, ""))
        er = cmd.ExecuteReader
        ' Only the first row's status decides the branch; with no row, str stays empty, no branch
        ' applies and Label4 keeps its previous text.
        If er.Read Then str = er.GetString(0)

        cmd.Dispose()
        Conn.Close()

        ' Issued and already approved requests are only reported; only a request awaiting
        ' department-head approval, or one previously rejected, is moved to approved.
        If str = "Issued To Employee" Then

            Label4.Text = "Already Issued"
        ElseIf str = "Approved Pending Issue" Then

            Label4.Text = "Already approved & now in HR dept"
        ElseIf str = "Submitted For Dept_Head Approval" Or str = "Rejected apply again or contact manager" Then


            Dim cmdupd As New OleDbCommand, cmd1 As OleDbCommand
            Dim er1 As OleDbDataReader

            Conn.Open()

            Dim tempupdstring As String = "Approved Pending Issue"


            ' The new status is a fixed literal placed in the text, while user and request go in
            ' as positional ? parameters, which OLE DB binds in the order they are added.
            sql = "update Status_Details set status ='" + tempupdstring + "' where  User_ID=? and request=?"

            cmdupd = New OleDbCommand(sql, Conn)
            cmdupd.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
            cmdupd.Parameters.AddWithValue("?", If(ListBox1.SelectedItem, ""))
            cmdupd.ExecuteNonQuery()
            cmdupd.Dispose()
            Conn.Close()

            ' The row is reread so Label4 shows the status actually stored after the update.
            Conn.Open()

            sql = "select status from Status_Details where User_ID=? and request=?"


            cmd1 = New OleDbCommand(sql, Conn)
            cmd1.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
            cmd1.Parameters.AddWithValue("?", If(ListBox1.SelectedItem, ""))
            er1 = cmd1.ExecuteReader
            ' If several rows share this user and request, the last row's status is what Label4
            ' ends up showing.
            While er1.Read
                Label4.Text = er1.GetString(0)
            End While
            er1.Close()
            cmd1.Dispose()
            Conn.Close()
        End If
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private tempvalue As String
    ''' <summary>
    ''' Set by the caller before the form loads; the setter is the only place tempvalue receives a
    ''' value, and Load reads it as the reviewer's User_ID.
    ''' </summary>
    Public Property form1TextBoxValue() As String
        Get
            Return tempvalue
        End Get
        Set(ByVal Value As String)
            tempvalue = Value
        End Set
    End Property

    ' Mono raises no TextChanged when a DropDownList selection changes; SelectedIndexChanged
    ' comes with every selection on both runtimes.
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If Conn.State = ConnectionState.Open Then Conn.Close()

        Dim cmd As OleDbCommand
        Dim cmd1 As OleDbCommand
        Dim da1 As OleDbDataReader
        Dim da As OleDbDataReader


        ' Cleared first so requests belonging to the previously chosen user do not remain listed.
        ListBox1.Items.Clear()


        cmd = New OleDbCommand
        Conn.Open()
        sql = "select request,Department,status from Status_Details where  User_ID=?"

        cmd = New OleDbCommand(sql, Conn)
        cmd.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
        da = cmd.ExecuteReader

        While da.Read
            Dim strvalue = "Submitted For HR Approval"
            Dim strvalue1 = "Submitted For Manager Approval"
            Dim strvalue2 = "Issued To Employee"
            ' Requests awaiting HR or manager approval, or already issued, are skipped. Any other
            ' status is listed, such as awaiting department-head approval, approved pending issue
            ' or rejected.
            If (Not da.GetString(2) = strvalue.ToString.Trim) Then

                If (Not da.GetString(2) = strvalue1.ToString.Trim) Then

                    If (Not da.GetString(2) = strvalue2.ToString.Trim) Then

                        ListBox1.Items.Add(da.GetString(0))
                    End If
                End If
            End If
        End While

        da.Close()
        cmd.Dispose()
        Conn.Close()

        Conn.Open()


        sql = "select Department,Profession,Name from UserC where User_ID=?"

        cmd1 = New OleDbCommand(sql, Conn)
        cmd1.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
        da1 = cmd1.ExecuteReader

        ' If UserC holds several rows for the ID, the labels show the last one; with none, they
        ' keep the previous user's values.
        While da1.Read

            Label6.Text = da1.GetString(0)
            Label8.Text = da1.GetString(1)

            Label3.Text = da1.GetString(2)

        End While
        da1.Close()
        cmd1.Dispose()
        Conn.Close()

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged


        If Conn.State = ConnectionState.Open Then Conn.Close()
        ' Cleared so that, when UserDoc has no row, the previous request's status cannot drive the
        ' check below.
        Label9.Text = ""
        Dim cmd As New OleDbCommand, cmd2 As OleDbCommand
        Dim er2 As OleDbDataReader
        Dim str As String = ""

        Conn.Open()
        sql = "select status from UserDoc where  User_ID=? and Doc_type=?"

        cmd = New OleDbCommand(sql, Conn)
        cmd.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
        cmd.Parameters.AddWithValue("?", If(ListBox1.SelectedItem, ""))
        er2 = cmd.ExecuteReader
        If er2.Read Then Label9.Text = er2.GetString(0)

        cmd.Dispose()
        Conn.Close()

        ' A UserDoc status of "Employee" counts as already issued and hides the reject button
        ' without consulting Status_Details.
        If Label9.Text = "Employee" Then
            Label4.Text = "Already Issued"
            Button2.Visible = False
        Else

            cmd2 = New OleDbCommand
            Conn.Open()
            sql = "select status from Status_Details where User_ID=? and request=?"

            cmd2 = New OleDbCommand(sql, Conn)
            cmd2.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
            cmd2.Parameters.AddWithValue("?", If(ListBox1.SelectedItem, ""))
            er2 = cmd2.ExecuteReader
            While er2.Read
                Label4.Text = er2.GetString(0)
            End While
            ' With no matching row, Label4 keeps its previous text and the visibility follows that
            ' text; otherwise, rejection is offered unless the request is issued or approved.
            If Label4.Text = "Issued To Employee" Or Label4.Text = "Approved Pending Issue" Then
                Button2.Visible = False
            Else
                Button2.Visible = True
            End If
            er2.Close()
            cmd2.Dispose()


        End If

        ' A single Close serves both branches, since each branch has already finished with its
        ' reader or command.
        Conn.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Without a selected user nothing is rejected; the request name falls back to an empty
        ' string as in the other handlers.
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Dim cmdupd As New OleDbCommand, cmd1 As OleDbCommand
        Dim er1 As OleDbDataReader

        Conn.Open()
        Dim tempupdstring As String = "Rejected apply again or contact manager"

        ' The literal must match exactly the rejected text that Button1 tests for, so that a
        ' rejected request can later be approved. No status check comes before this update; hiding
        ' Button2 for issued or approved requests is left to the ListBox1 handler.
        sql = "update Status_Details set status ='" + tempupdstring.Trim + "' where  User_ID=? and request=?"

        cmdupd = New OleDbCommand(sql, Conn)
        cmdupd.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
        cmdupd.Parameters.AddWithValue("?", If(ListBox1.SelectedItem, ""))
        cmdupd.ExecuteNonQuery()
        cmdupd.Dispose()
        Conn.Close()

        Conn.Open()
        sql = "select status from Status_Details where User_ID=? and request=?"

        cmd1 = New OleDbCommand(sql, Conn)
        cmd1.Parameters.AddWithValue("?", ComboBox1.SelectedItem.ToString.Substring(13))
        cmd1.Parameters.AddWithValue("?", If(ListBox1.SelectedItem, ""))
        ' As in Button1, the status is reread so Label4 reflects what was stored; with duplicate
        ' rows, the last one wins.
        er1 = cmd1.ExecuteReader
        While er1.Read
            Label4.Text = er1.GetString(0)
        End While
        er1.Close()
        cmd1.Dispose()
        Conn.Close()
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub
End Class
