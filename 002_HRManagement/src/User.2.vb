Imports System.Data.OleDb

Partial Public Class User
    Inherits System.Windows.Forms.Form

    Friend WithEvents rdbYes As System.Windows.Forms.RadioButton
    Friend WithEvents txtRef As System.Windows.Forms.TextBox
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDocType As System.Windows.Forms.ComboBox
    Friend WithEvents dtExp As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtIssu As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAd As System.Windows.Forms.Button
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dtDOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents cmbReportingTo As System.Windows.Forms.ComboBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelCos As System.Windows.Forms.Button
    Friend WithEvents btnAddCos As System.Windows.Forms.Button

    ' Earnings summed by TextBox18_GotFocus, the last key pressed in TextBox1, and the memo list's
    ' binding manager.
    Dim a, b, c, f, g As Integer
    Dim d As Integer
    Dim bm As System.Windows.Forms.BindingManagerBase

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TabPage5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' KeyPress carries only a character, not a key code, so the code is kept here. KeyDown
        ' fires before KeyPress for the same key.
        d = e.KeyValue

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Pressing Enter in the ID box runs the same existence check as Button5.
        If d = Keys.Return Then
            Button5_Click(Me, System.EventArgs.Empty)
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Conn is shared by the handlers, and opening a connection that is already open throws, so
        ' it is closed first.
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Dim cmd As OleDbCommand
        Dim DR As OleDbDataReader
        Dim valExists As Integer = 0
        Conn.Open()
        cmd = New OleDbCommand("select User_ID from UserC where User_ID = ?", Conn)
        cmd.Parameters.AddWithValue("?", TextBox1.Text)
        DR = cmd.ExecuteReader()
        ' Only whether any row matches matters here. The reader is closed before the connection.
        If DR.HasRows Then valExists = 1
        Call DR.Close()
        ' A free ID moves input on to TextBox2 and highlights it. A taken ID only shows a message
        ' and leaves focus on the ID box.
        If valExists = 0 Then
            TextBox2.Focus()
            TextBox2.BackColor = Color.Yellow
        Else
            MsgBox("The User Exist")
        End If
        Conn.Close()
    End Sub

    Private Sub TextBox3_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox18_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.GotFocus
        Try
            ' The total is worked out again on every focus. CInt throws on empty or non-numeric
            ' text and on values outside the Integer range, and the total then stays as it was.
            ' Fractions are rounded to whole numbers first, with halves going to even. For
            ' example, 1000, 200, 100, 50 and 25 give 1375.
            a = CInt(TextBox13.Text)
            b = CInt(TextBox14.Text)
            c = CInt(TextBox15.Text)
            f = CInt(TextBox16.Text)
            g = CInt(TextBox17.Text)
            TextBox18.Text = a + b + c + f + g
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    Private Sub TextBox20_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.GotFocus
        Try
            ' The daily rate is the monthly figure times 12, divided by 365, rounded to two
            ' places. For 3000 that is 36000 / 365 = 98.630..., shown as 98.63. Math.Round rounds
            ' halves to even by default. If the text is empty or not a number, CDbl throws and the
            ' box keeps its old value.
            TextBox20.Text = CStr(Math.Round(CDbl(TextBox13.Text) * 12 / 365, 2))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try


    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            Dim cmd As OleDbCommand
            ' Values names no columns, so the five parameters must follow the column order of the
            ' Memo table. OleDb binds each "?" by position, not by name.
            cmd = New OleDbCommand("insert into Memo Values(?,?,?,?,?)", Conn)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            cmd.Parameters.AddWithValue("?", TextBox2.Text)
            ' The date is stored as text from CStr, so its format follows the current culture.
            cmd.Parameters.AddWithValue("?", CStr(DateTimePicker11.Value))
            cmd.Parameters.AddWithValue("?", ComboBox12.Text)
            cmd.Parameters.AddWithValue("?", TextBox27.Text)
            cmd.ExecuteNonQuery()
            ' This reloads the memo grid. That handler opens and closes Conn itself, so the Close
            ' below runs on a closed connection, which ADO.NET allows.
            Button7_Click(Me, System.EventArgs.Empty)
            Conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If (Conn.State = ConnectionState.Open) Then Conn.Close()

        Try
            Conn.Open()

            Dim cb As OleDbCommandBuilder
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("select Memo_Date,Type,Remarks from Memo where  User_ID=? ", Conn)
            ' Only memos for the ID now in TextBox1 are listed.
            da.SelectCommand.Parameters.AddWithValue("?", TextBox1.Text)
            cb = New OleDbCommandBuilder(da)

            ' Clearing first stops a reload from adding to the rows of the previous user. The grid
            ' and bm both bind to the "Memo1" table name.
            ds.Clear()
            da.Fill(ds, "Memo1")
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "Memo1"
            bm = Me.BindingContext(ds, "Memo1")
            Conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub User_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dtp1 As New DateTimePicker
            Dim dtp2 As New DateTimePicker
            dtp1.CustomFormat = "dd/MM/yyyy"
            dtp1.Format = DateTimePickerFormat.Custom
            dtp2.CustomFormat = "dd/MM/yyyy"
            dtp2.Format = DateTimePickerFormat.Custom

        Catch ex As Exception
        End Try

        'For cmbDocType
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            Dim cmd As OleDbCommand

            cmd = New OleDbCommand("select Document  From Document", Conn)
            Dim Dr As OleDbDataReader
            ' Each reader is closed before the next command runs on the same connection. Items are
            ' added and never cleared, so the lists are filled once per form load.
            Dr = cmd.ExecuteReader()
            While Dr.Read
                cmbDocType.Items.Add(Dr.Item(0))
            End While
            Dr.Close()

            Dim cmd1 As OleDbCommand
            cmd1 = New OleDbCommand("select distinct Department  From Department", Conn)
            Dim Dr1 As OleDbDataReader
            Dr1 = cmd1.ExecuteReader()
            While Dr1.Read
                ComboBox3.Items.Add(Dr1.Item(0))
            End While
            Dr1.Close()

            Dim cmd11 As OleDbCommand
            cmd11 = New OleDbCommand("select distinct Branch  From B_Name", Conn)
            Dim Dr11 As OleDbDataReader
            Dr11 = cmd11.ExecuteReader()
            While Dr11.Read
                ComboBox15.Items.Add(Dr11.Item(0))
            End While
            Dr11.Close()

            Dim cmd12 As OleDbCommand
            cmd12 = New OleDbCommand("select Profession From Prof", Conn)
            Dim Dr12 As OleDbDataReader
            Dr12 = cmd12.ExecuteReader()
            While Dr12.Read
                ' One pass fills both profession lists from the same rows.
                ComboBox4.Items.Add(Dr12.Item(0))
                cmbProfession.Items.Add(Dr12.Item(0))
            End While
            Dr12.Close()


            Dim cmd2 As OleDbCommand
            cmd2 = New OleDbCommand("select distinct BankName  From BankMaster", Conn)
            Dim Dr2 As OleDbDataReader
            Dr2 = cmd2.ExecuteReader()
            While Dr2.Read
                ComboBox7.Items.Add(Dr2.Item(0))
            End While
            Dr2.Close()

            ' For Qualification combo
            Dim cmd3 As OleDbCommand
            cmd3 = New OleDbCommand("select distinct Qualification  From Qualification", Conn)
            Dim Dr3 As OleDbDataReader
            Dr3 = cmd3.ExecuteReader()
            While Dr3.Read
                ComboBox14.Items.Add(Dr3.Item(0))
            End While
            Dr3.Close()


            Conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
        'For TabPage5
        Try
            Dim cdom As New ClassLibrary1.Class1
            Dim Dr As OleDbDataReader
            ' Only the first column of each row is shown. The Finally closes the shared connection
            ' of Class1 even when reading fails.
            Dr = cdom.getData("select * from CosExpences")
            While Dr.Read
                CheckedListBox1.Items.Add(Dr.Item(0))
            End While


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ClassLibrary1.Class1.conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The tab buttons work as next and back steps. 8 and 11 go to TabPage2, 10 and 13 to TabPage3,
    ''' 9 to TabPage1 and 12 to TabPage4.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            TabControl1.SelectedTab = TabPage2
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            TabControl1.SelectedTab = TabPage1
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            TabControl1.SelectedTab = TabPage3
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Try
            TabControl1.SelectedTab = TabPage2
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Try
            TabControl1.SelectedTab = TabPage4
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            TabControl1.SelectedTab = TabPage3
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
