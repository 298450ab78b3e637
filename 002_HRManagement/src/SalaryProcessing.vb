Imports System.Data.Oledb
Imports System
Partial Public Class SalaryProcessing
    Inherits System.Windows.Forms.Form

    Friend WithEvents LAmt As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LRate As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents LPay As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents NYears As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents LType As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Public WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Public WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Conn is shared, and opening an OleDbConnection that is already open throws, so it is
        ' closed first. This also recovers from an earlier call that failed before its own Close.
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Try
            Conn.Open()
            Dim Cmd As New OleDbCommand("select Name,Department,Profession,Branch from UserC where User_ID=? ", Conn)
            ' OLE DB binds parameters by position, so the name "?" is ignored. If nothing is
            ' selected, Convert.ToString gives an empty string, no row matches, and the fields
            ' keep their old values.
            Cmd.Parameters.AddWithValue("?", Convert.ToString(ComboBox1.SelectedItem))
            Dim Dr As OleDbDataReader
            Dr = Cmd.ExecuteReader
            ' Assigning a database NULL to Text throws an InvalidCastException, which the Catch
            ' below reports. If no row comes back, the previous employee's details stay on screen.
            Do While Dr.Read = True
                TextBox1.Text = Dr(0)
                TextBox2.Text = Dr(1)
                TextBox3.Text = Dr(2)
                TextBox45.Text = Dr(3)
            Loop
            ' The reader must be closed before the connection can run another command.
            Dr.Close()
            Conn.Close()

            Conn.Open()
            Dim Cmd6 As New OleDbCommand("select Basic,Housing,Transport,Fuel,Other from Earning where User_ID=? ", Conn)
            Cmd6.Parameters.AddWithValue("?", Convert.ToString(ComboBox1.SelectedItem))
            Dim Dr6 As OleDbDataReader
            Dr6 = Cmd6.ExecuteReader
            Do While Dr6.Read = True
                ' Earnings are loaded separately, so an ID with no Earning row shows the previous
                ' employee's amounts next to the new employee's name.
                TextBox4.Text = Dr6(0)
                TextBox5.Text = Dr6(1)
                TextBox6.Text = Dr6(2)
                TextBox7.Text = Dr6(3)
                TextBox8.Text = Dr6(4)
            Loop
            Dr6.Close()
            Conn.Close()
        Catch ex As Exception
            ' Two dialogs appear: the full exception with its stack trace, then just the message.
            MsgBox(ex.ToString)
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub SalaryProcessing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With implicit conversion, the 0 is stored as the text "0".
        TextBox31.Text = 0
        TextBox32.Text = 0
        TextBox33.Text = 0
        TextBox4.Text = 0
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Try
            Conn.Open()
            Dim Cmd As New OleDbCommand("select User_ID from UserC ", Conn)
            Dim Dr As OleDbDataReader
            Dr = Cmd.ExecuteReader
            Do While Dr.Read = True
                ' Each User_ID is added as the raw database value. Lookups convert it back to a
                ' string.
                ComboBox1.Items.Add(Dr(0))
            Loop
            Dr.Close()
            Conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
