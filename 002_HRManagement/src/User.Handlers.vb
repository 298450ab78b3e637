' Event handlers of the employee entry form: they check whether a User ID is new, work out net and
' daily pay, and write the employee, earnings, documents, salary revisions, dependants, memos,
' languages and costing heads through OleDb. Most database handlers close Conn if it is open, open
' it, run their commands and close it again, so one handler can call another (Submit calls
' Button24, Button1 calls Button7) without inheriting an open connection. Documents and dependants
' are first gathered in a grid or list and written only when Submit or Save runs. Exists and
' Missing are the common helpers: Conn must be open before Exists is called, and each validation
' stops at the first field Missing refuses.
Imports System.Data.OleDb

Partial Public Class User
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls declared WithEvents so that the Handles clauses below can attach to them.
    ''' </summary>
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
    ''' <summary>
    ''' Kept between the KeyDown and KeyPress events of TextBox1, because KeyPress reports only the
    ''' character and not the key.
    ''' </summary>
    Dim d As Integer
    Dim bm As System.Windows.Forms.BindingManagerBase

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    Private Sub TabPage5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        ' KeyDown fires before KeyPress for the same key, so d already holds this key when
        ' TextBox1_KeyPress tests it.
        d = e.KeyValue

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Keys.Return has the key value 13, so pressing Enter in the User ID box runs the same
        ' check as Button5; other keys do nothing here.
        If d = Keys.Return Then
            Button5_Click(Me, System.EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Checks whether the User ID in TextBox1 is already in UserC; a free ID sends the user on to
    ''' the Name box.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Dim cmd As OleDbCommand
        Dim DR As OleDbDataReader
        Dim valExists As Integer = 0
        Conn.Open()
        cmd = New OleDbCommand("select User_ID from UserC where User_ID = ?", Conn)
        cmd.Parameters.AddWithValue("?", TextBox1.Text)
        DR = cmd.ExecuteReader()
        ' Only the presence of a row matters, so the reader is closed at once and no column is
        ' read.
        If DR.HasRows Then valExists = 1
        Call DR.Close()
        If valExists = 0 Then
            ' A free ID moves the focus to TextBox2 and paints it yellow to show where typing goes
            ' next.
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

    ''' <summary>
    ''' Net amount is the sum of the five earnings boxes, such as 1000 + 200 + 300 + 100 + 50 =
    ''' 1650, recomputed each time TextBox18 gets focus and when Submit calls this handler directly.
    ''' </summary>
    Private Sub TextBox18_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.GotFocus
        Try
            ' CInt throws on empty or non-numeric text, so one bad box leaves TextBox18 unchanged
            ' and shows the error message twice.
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

    ''' <summary>
    ''' Daily rate is Basic times 12 months over 365 days, rounded to two places.
    ''' </summary>
    Private Sub TextBox20_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.GotFocus
        Try
            ' Basic 3650 gives 3650 * 12 / 365 = 120; Basic 1000 gives 32.876… shown as 32.88.
            TextBox20.Text = CStr(Math.Round(CDbl(TextBox13.Text) * 12 / 365, 2))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try


    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Adds a memo for the User ID in TextBox1 and then reloads the memo grid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            Dim cmd As OleDbCommand
            ' The five values are bound by position to the columns of Memo in table order: ID,
            ' name, date, type and remarks.
            cmd = New OleDbCommand("insert into Memo Values(?,?,?,?,?)", Conn)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)
            cmd.Parameters.AddWithValue("?", TextBox2.Text)
            cmd.Parameters.AddWithValue("?", CStr(DateTimePicker11.Value))
            cmd.Parameters.AddWithValue("?", ComboBox12.Text)
            cmd.Parameters.AddWithValue("?", TextBox27.Text)
            cmd.ExecuteNonQuery()
            ' Button7 closes and reopens Conn itself, so the insert must have run before this
            ' call.
            Button7_Click(Me, System.EventArgs.Empty)
            Conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the date, type and remarks of every memo of the current User ID into DataGridView1.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If (Conn.State = ConnectionState.Open) Then Conn.Close()

        Try
            Conn.Open()

            Dim cb As OleDbCommandBuilder
            Dim da As OleDbDataAdapter = New OleDbDataAdapter("select Memo_Date,Type,Remarks from Memo where  User_ID=? ", Conn)
            da.SelectCommand.Parameters.AddWithValue("?", TextBox1.Text)
            cb = New OleDbCommandBuilder(da)

            ' ds is cleared first so that the memos of a previous ID or an earlier load are not
            ' kept beside the new ones.
            ds.Clear()
            da.Fill(ds, "Memo1")
            DataGridView1.DataSource = ds
            DataGridView1.DataMember = "Memo1"
            ' bm tracks the current row of the same Memo1 table the grid shows.
            bm = Me.BindingContext(ds, "Memo1")
            Conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the pick lists from their master tables when the form opens; one connection is reused
    ''' for all six readers, and each reader is closed before the next runs.
    ''' </summary>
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
            Dr = cmd.ExecuteReader()
            While Dr.Read
                ' Only the first column of each row is added, so a list shows one value per master
                ' row.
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
                ' The same profession rows fill two combos: ComboBox4 on the main tab and
                ' cmbProfession in the experience section.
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
            ' The costing heads come through ClassLibrary1.Class1 rather than Conn, and the first
            ' column of each row becomes a checkable item.
            Dim cdom As New ClassLibrary1.Class1
            Dim Dr As OleDbDataReader
            Dr = cdom.getData("select * from CosExpences")
            While Dr.Read
                CheckedListBox1.Items.Add(Dr.Item(0))
            End While


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs whether getData succeeds or fails, so the library's connection is not left
            ' open.
            ClassLibrary1.Class1.conn.Close()
        End Try
        ' These lists are otherwise filled only when they open, and under Mono a list that is
        ' empty when it opens shows nothing on that first click.
        cmbReportingTo_DropDown(Me, EventArgs.Empty)
        cmbLanguage_DropDown(Me, EventArgs.Empty)

    End Sub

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

    ''' <summary>
    ''' Besides opening the earnings tab, refreshes the revision list so that it belongs to the User
    ''' ID currently typed.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            TabControl1.SelectedTab = TabPage3
            ' Lists the salary revisions of this ID in ComboBox16 ("Revision ID:").
            Button27_Click(Me, System.EventArgs.Empty)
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

    ''' <summary>
    ''' Returns True when the query finds at least one row; the values are passed on to Command with
    ''' the SQL, and Conn must already be open because this function never opens it.
    ''' </summary>
    Private Function Exists(ByVal sql As String, ByVal ParamArray values() As Object) As Boolean
        Dim Dr As OleDbDataReader = Command(sql, values).ExecuteReader()
        Exists = Dr.HasRows
        Dr.Close()
    End Function

    ''' <summary>
    ''' Shows msg and puts the focus on ctl when refused is True, so the caller stops.
    ''' </summary>
    Private Function Missing(ByVal ctl As Control, ByVal refused As Boolean, ByVal msg As String) As Boolean
        ' Returning refused unchanged lets callers write "If Missing(...) Then Exit Sub" and stop
        ' at the first refused field.
        If refused Then
            MessageBox.Show(msg, "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ctl.Focus()
            ' Selecting the text of a refused box lets the user type over it at once.
            If TypeOf ctl Is TextBox Then CType(ctl, TextBox).SelectAll()
        End If
        Return refused
    End Function

    ''' <summary>
    ''' Checks the boxes in the order given and stops at the first failure, so with "12a" in the
    ''' third box only that box is reported and the later ones are not checked.
    ''' </summary>
    Private Function AmountsAreNumeric(ByVal ParamArray boxes() As TextBox) As Boolean
        For Each t As TextBox In boxes
            ' IsNumeric is False for empty text, so a blank amount is refused as well.
            If Missing(t, Not IsNumeric(t.Text), "Amount Should Be Numeric") Then Return False
        Next
        Return True
    End Function

    Private Sub cmbReportingTo_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReportingTo.DropDown
        ' Rerun each time the list opens, so IDs added since the form loaded are offered.
        FillList(cmbReportingTo.Items, "select User_ID from UserC")
    End Sub

    Private Sub cmbDocType_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDocType.DropDown
        FillList(cmbDocType.Items, "select Document  From Document")
    End Sub

    Private Sub ComboBox14_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox14.DropDown
        FillList(ComboBox14.Items, "select distinct Qualification  From Qualification")
    End Sub

    Private Sub cmbLanguage_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLanguage.DropDown
        FillList(cmbLanguage.Items, "select distinct Language  From Language")
    End Sub

    ' The "..." buttons open the master form of the list beside them.
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' The new form gets the same MDI parent, so it opens inside the main window beside this
        ' one and not as a child of it.
        Dim obj As New Branch1
        obj.MdiParent = Me.MdiParent
        obj.Show()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim obj As New Document
        obj.MdiParent = Me.MdiParent
        obj.Show()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim obj As New Qualification
        obj.MdiParent = Me.MdiParent
        obj.Show()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Dim obj As New Profession1
        obj.MdiParent = Me.MdiParent
        obj.Show()
    End Sub

    ''' <summary>
    ''' Submit: stores the employee (UserC), the earnings (Earning) and, through Button24, the
    ''' documents. The form is not cleared: the Dependance, Costing and Memos tabs go on with this ID.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Name and User ID are required and the five earnings must be numeric before any
        ' connection is opened.
        If Missing(TextBox1, TextBox1.Text.Trim = "", "Please Enter User ID") Then Exit Sub
        If Missing(TextBox2, TextBox2.Text.Trim = "", "Please Enter Name") Then Exit Sub
        If Not AmountsAreNumeric(TextBox13, TextBox14, TextBox15, TextBox16, TextBox17) Then Exit Sub
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            ' An existing ID stops everything: neither UserC nor Earning nor the documents are
            ' written.
            If Exists("select User_ID from UserC where User_ID = ?", TextBox1.Text) Then
                MsgBox("The User Exist")
            Else
                ' Called directly so NetAmt and Daily are current even if the user never entered
                ' those boxes.
                TextBox18_GotFocus(Me, System.EventArgs.Empty)
                TextBox20_GotFocus(Me, System.EventArgs.Empty)
                ' times is a number column: text that is no number goes in as NULL.
                Command("insert into UserC (User_ID,Name,Status,Joined_Dat,Sponser,Department,Profession,Nationality,BrthPalce,BirthDate,LocalAddress,PermanentAddress,Tel,EmergencyResPhone,TelMobile,EmergencyMobile,Remarks,Branch,contactPerson,TicketEligi,times,HOD) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", _
                    TextBox1.Text, TextBox2.Text, ComboBox1.Text, DateTimePicker3.Value.ToShortDateString, ComboBox2.Text, _
                    ComboBox3.Text, ComboBox4.Text, ComboBox6.Text, TextBox28.Text, DateTimePicker4.Value.ToShortDateString, _
                    TextBox5.Text, TextBox8.Text, TextBox6.Text, TextBox3.Text, TextBox9.Text, TextBox10.Text, TextBox7.Text, _
                    ComboBox15.Text, txtContact.Text, cmbTicketElgibility.Text, _
                    If(IsNumeric(txtTimes.Text), CObj(CDec(txtTimes.Text)), DBNull.Value), cmbReportingTo.Text).ExecuteNonQuery()
                ' Food and Conveyance go to Transport and Fuel, the 3rd and 4th amounts of Earning.
                Command("insert into Earning (User_ID,Name,Basic,Housing,Transport,Fuel,Other,NetAmt,Daily,BankName,AccNo,PaymentType) values (?,?,?,?,?,?,?,?,?,?,?,?)", _
                    TextBox1.Text, TextBox2.Text, TextBox13.Text, TextBox14.Text, TextBox15.Text, TextBox16.Text, _
                    TextBox17.Text, TextBox18.Text, TextBox20.Text, ComboBox7.Text, TextBox21.Text, ComboBox5.Text).ExecuteNonQuery()
                ' Conn is closed here because Button24 opens the connection itself.
                Conn.Close()
                ' Documents are saved only after the employee and earnings rows succeed; any error
                ' above skips straight to the Catch.
                Button24_Click(Me, System.EventArgs.Empty)
                MessageBox.Show("Records Are Entered", "HRMS")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ' Documents: rows wait in the grid until Submit. The hidden User_ID and Name columns carry the
    ' employee the row was added for.
    Private Sub btnAd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAd.Click
        ' The document type is required; reference, dates and status may be left as they are.
        If Missing(TextBox1, TextBox1.Text.Trim = "", "Please Enter User ID") Then Exit Sub
        If Missing(cmbDocType, cmbDocType.Text = "", "Please Select Doc_Type") Then Exit Sub
        ' The argument order must match the grid's columns, because Button24 reads the cells back
        ' by index.
        DataGridView2.Rows.Add(cmbDocType.Text, TextBox1.Text, TextBox2.Text, txtRef.Text, DtIssu.Text, dtExp.Text, cmbStatus.Text)
        ' Only the reference is cleared, so several documents of one type and status can be added
        ' quickly.
        txtRef.Text = ""
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The rows selected now: removing one selects the next, which must stay.
        For Each r As DataGridViewRow In DataGridView2.SelectedRows.Cast(Of DataGridViewRow)().ToList()
            ' Removing from the grid while walking SelectedRows itself would change that
            ' collection, hence the copy made by ToList.
            DataGridView2.Rows.Remove(r)
        Next
    End Sub

    ' Hidden; called by Submit (Button14), which shows the message.
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Writes each waiting row of DataGridView2 to UserDoc and then empties the grid.
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            For Each r As DataGridViewRow In DataGridView2.Rows
                Dim cmd As OleDbCommand = Command("insert into UserDoc (User_ID,Name,Doc_type,Ref_No,IssueDate,ExpDate,status) values (?,?,?,?,?,?,?)")
                ' Grid order is type, ID, name, reference, issue, expiry, status, so indexes 1, 2,
                ' 0, 3… put the ID first, the name second and the type third, as the column list
                ' of the insert expects.
                For Each i As Integer In New Integer() {1, 2, 0, 3, 4, 5, 6}
                    ' Convert.ToString turns an empty cell into empty text instead of failing.
                    cmd.Parameters.AddWithValue("?", Convert.ToString(r.Cells(i).Value))
                Next
                cmd.ExecuteNonQuery()
            Next
            ' Reached only when every insert succeeded; after an error the rows stay so they can
            ' be saved again.
            DataGridView2.Rows.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ' Earnings: a revision (SalaryMaster) is the User ID followed by the short date, as the Salary
    ' Master form makes it. Button26 and Button27 are hidden.
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' Lists the revisions whose UserID equals the typed ID; an unknown or empty ID gives no
        ' revisions.
        FillList(ComboBox16.Items, "select Revision from SalaryMaster where UserID = ?", TextBox1.Text)
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        ' SelectedIndex is -1 when the list is cleared or reloaded, and then there is no revision
        ' to look up.
        If ComboBox16.SelectedIndex = -1 Then Exit Sub
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            ' Food and Conveyance fill the third and fourth boxes, the same boxes Submit stores as
            ' Transport and Fuel; TextBox17 (Other) is left as it is.
            Dim Dr As OleDbDataReader = Command("select Basic,Housing,Food,Conveyance from SalaryMaster where Revision = ?", Convert.ToString(ComboBox16.SelectedItem)).ExecuteReader()
            ' If several rows share the revision, the last one read is what stays in the boxes.
            While Dr.Read
                TextBox13.Text = Convert.ToString(Dr(0))
                TextBox14.Text = Convert.ToString(Dr(1))
                TextBox15.Text = Convert.ToString(Dr(2))
                TextBox16.Text = Convert.ToString(Dr(3))
            End While
            Dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Stores a salary revision for the typed ID and the date in DateTimePicker1.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If Missing(TextBox1, TextBox1.Text.Trim = "", "Please Enter User ID") Then Exit Sub
        If Not AmountsAreNumeric(TextBox13, TextBox14, TextBox15, TextBox16) Then Exit Sub
        ' The ID and the short date text are joined with no separator, so one ID can have only one
        ' revision per day.
        Dim rev As String = TextBox1.Text & DateTimePicker1.Value.ToShortDateString
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            If Exists("select Revision from SalaryMaster where Revision = ?", rev) Then
                MessageBox.Show("The Same Revision ID Exist", "HRMS")
            Else
                ' Seven values by position: ID, date, revision key and the four amounts.
                Command("insert into SalaryMaster Values(?,?,?,?,?,?,?)", TextBox1.Text, DateTimePicker1.Value.ToShortDateString, _
                    rev, TextBox13.Text, TextBox14.Text, TextBox15.Text, TextBox16.Text).ExecuteNonQuery()
                Conn.Close()
                MessageBox.Show("Records Are Entered", "HRMS")
                ' Reloads ComboBox16 so the new revision can be picked at once.
                Button27_Click(Me, System.EventArgs.Empty)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ' Profile: qualifications, languages and experience are kept in the lists only.
    Private Sub btnAdd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd1.Click
        If Missing(ComboBox14, ComboBox14.Text = "", "Please Select Qualification") Then Exit Sub
        ' Items.Contains compares the text, so the same qualification is listed once.
        If Not ListBox2.Items.Contains(ComboBox14.Text) Then ListBox2.Items.Add(ComboBox14.Text)
    End Sub

    Private Sub btnAdd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd3.Click
        If Missing(cmbLanguage, cmbLanguage.Text = "", "Please Select Language") Then Exit Sub
        If Not ListBox3.Items.Contains(cmbLanguage.Text) Then ListBox3.Items.Add(cmbLanguage.Text)
    End Sub

    ' No language master form exists: "..." adds the typed language to the Language list.
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If Missing(cmbLanguage, cmbLanguage.Text.Trim = "", "Please Enter Language") Then Exit Sub
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            ' A language already in the table is not inserted again; the new one appears the next
            ' time cmbLanguage opens and reruns its query.
            If Not Exists("select Language from Language where Language = ?", cmbLanguage.Text) Then
                Command("insert into Language (Language) values (?)", cmbLanguage.Text).ExecuteNonQuery()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    Private Sub DateTimePicker5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker5.ValueChanged
        ' Years between From and To, to two places, as TextBox20 counts 365 days a year.
        txtYears.Text = CStr(Math.Round(DateDiff(DateInterval.Day, DateTimePicker2.Value.Date, DateTimePicker5.Value.Date) / 365, 2))
    End Sub

    ''' <summary>
    ''' Adds one experience row, then adds its years to the running total in txtTotalYears.
    ''' </summary>
    Private Sub btnAdd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd2.Click
        If Missing(txtCompany, txtCompany.Text.Trim = "", "Please Enter Company Name") Then Exit Sub
        If Missing(txtYears, Not IsNumeric(txtYears.Text), "Years Should Be Numeric") Then Exit Sub
        Dim li As ListViewItem = ListView2.Items.Add(txtCompany.Text)
        li.SubItems.Add(cmbProfession.Text)
        li.SubItems.Add(DateTimePicker2.Text)
        li.SubItems.Add(DateTimePicker5.Text)
        li.SubItems.Add(txtYears.Text)
        ' The total only grows: a total of 2.5 plus a row of 1.5 gives 4, and no shown code
        ' subtracts a row again.
        txtTotalYears.Text = CStr(CDbl(txtTotalYears.Text) + CDbl(txtYears.Text))
        txtCompany.Text = ""
        ' Reset to "0" so the years check passes until the dates are changed again.
        txtYears.Text = "0"
    End Sub

    ' Dependance: rows wait in the list until Save.
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Missing(txtSpouseName, txtSpouseName.Text.Trim = "", "Please Enter Spouse Name") Then Exit Sub
        Dim li As ListViewItem = ListView1.Items.Add(txtSpouseName.Text)
        li.SubItems.Add(cmbRelation.Text)
        li.SubItems.Add(dtDOB.Text)
        li.SubItems.Add(txtPassport.Text)
        li.SubItems.Add(dtPassExp.Text)
        li.SubItems.Add(dtVisExp.Text)
        li.SubItems.Add(dtHealExp.Text)
        ' The answer is empty when neither Yes nor No is checked.
        li.SubItems.Add(If(rdbYes.Checked, "Yes", If(rdbNo.Checked, "No", "")))
        ' Relation and dates are kept so the next dependant can be entered with fewer changes.
        txtSpouseName.Text = ""
        txtPassport.Text = ""
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        ' Removing an item changes SelectedItems, so the first selected item is removed until none
        ' are left.
        Do While ListView1.SelectedItems.Count > 0
            ListView1.SelectedItems(0).Remove()
        Loop
    End Sub

    ''' <summary>
    ''' Saves every dependant in ListView1 under the User ID in TextBox1 at the time of the save.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If Missing(TextBox1, TextBox1.Text.Trim = "", "Please Enter User ID") Then Exit Sub
        If Missing(ListView1, ListView1.Items.Count = 0, "Please Add Dependance Details") Then Exit Sub
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            For Each li As ListViewItem In ListView1.Items
                ' The ID is the first of nine values; the eight sub-items follow in the order
                ' btnAdd_Click made them, matching the remaining eight columns.
                Dim cmd As OleDbCommand = Command("insert into Dependance (User_ID,SpouseName,Relation,DOB,PassportNo,PPExpiry,VisaExpiry,HealthCardExpiry,TicketEligibility) values (?,?,?,?,?,?,?,?,?)", TextBox1.Text)
                For Each s As ListViewItem.ListViewSubItem In li.SubItems
                    cmd.Parameters.AddWithValue("?", s.Text)
                Next
                cmd.ExecuteNonQuery()
            Next
            Conn.Close()
            MessageBox.Show("Records Are Entered", "HRMS")
            ' Cleared so that a second Save adds no duplicates.
            ListView1.Items.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ' Costing: the checked expence heads of this ID, listed in DataGridView3.
    Private Sub ShowCosting()
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            ' Cleared first so that the heads of a previous ID are not kept in the grid.
            dsCos.Clear()
            sdaCos = New OleDbDataAdapter("select Costing from Costing where Employee_Id = ?", Conn)
            sdaCos.SelectCommand.Parameters.AddWithValue("?", TextBox1.Text)
            sdaCos.Fill(dsCos, "Costing")
            DataGridView3.DataSource = dsCos
            DataGridView3.DataMember = "Costing"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Gives the typed User ID each checked costing head it does not yet have, then unchecks the
    ''' list and reloads the grid.
    ''' </summary>
    Private Sub btnAddCos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCos.Click
        If Missing(TextBox1, TextBox1.Text.Trim = "", "Please Enter User ID") Then Exit Sub
        If Missing(CheckedListBox1, CheckedListBox1.CheckedItems.Count = 0, "Please Select Costing") Then Exit Sub
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            ' A heading the ID already has is skipped: the two together are the key of Costing.
            For Each item As Object In CheckedListBox1.CheckedItems
                If Not Exists("select Costing from Costing where Employee_Id = ? and Costing = ?", TextBox1.Text, Convert.ToString(item)) Then
                    Command("insert into Costing (Employee_Id,Costing) values (?,?)", TextBox1.Text, Convert.ToString(item)).ExecuteNonQuery()
                End If
            Next
            ' Every item is unchecked, including the heads that were skipped, so the next add
            ' starts from an empty selection.
            For i As Integer = 0 To CheckedListBox1.Items.Count - 1
                CheckedListBox1.SetItemChecked(i, False)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
        ' Runs even after an error, so the grid shows what was actually stored.
        ShowCosting()
    End Sub

    Private Sub btnDelCos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelCos.Click
        ' Without a current row there is no head to delete, for example when the grid is empty.
        If DataGridView3.CurrentRow Is Nothing Then Exit Sub
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            ' The head is taken from the first cell of the current row, the only column
            ' ShowCosting loads; the ID is whatever TextBox1 holds now.
            Command("delete from Costing where Employee_Id = ? and Costing = ?", TextBox1.Text, Convert.ToString(DataGridView3.CurrentRow.Cells(0).Value)).ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
        ' The grid is reloaded from the table, so a row that was not deleted appears again.
        ShowCosting()
    End Sub

End Class
