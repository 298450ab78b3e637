Imports System.Data.Oledb
Imports System
Partial Public Class SalaryProcessing
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LAmt, LRate and NYears are the inputs Button6 turns into the monthly figure in LPay. Button8
    ''' copies LPay into TextBox40, the first term summed by CalcDedTotal.
    ''' </summary>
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
    ''' <summary>
    ''' TextBox30 holds the sum written by CalcAddTotal. CalcNetPay and the TextChanged handler read
    ''' it back as the first term of TextBox22.
    ''' </summary>
    Public WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox22 receives the result of CalcNetPay, and also the Val-based result whenever
    ''' TextBox33 or TextBox39 changes.
    ''' </summary>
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

    ''' <summary>
    ''' Runs two queries in turn on the shared Conn: UserC for the descriptive fields, then Earning
    ''' for the five amounts. Each query opens and closes the connection around its own reader.
    ''' Button19 calls this handler directly to reload the current ID.
    ''' </summary>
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

            ' The connection is reopened here because it was closed after the first reader. Both
            ' queries bind the same selected ID.
            Conn.Open()
            Dim Cmd6 As New OleDbCommand("select Basic,Housing,Transport,Fuel,Other from Earning where User_ID=? ", Conn)
            Cmd6.Parameters.AddWithValue("?", Convert.ToString(ComboBox1.SelectedItem))
            Dim Dr6 As OleDbDataReader
            Dr6 = Cmd6.ExecuteReader
            ' Clearing these boxes before the read stops the old amounts from staying on screen.
            ' Until the user types numbers back in, CDbl in CalcAddTotal and CalcOTRate throws on
            ' the empty text.
            TextBox4.Text = ""
            TextBox5.Text = ""
            TextBox6.Text = ""
            TextBox7.Text = ""
            TextBox8.Text = ""
            Do While Dr6.Read = True
                ' Earnings are loaded separately, so an ID with no Earning row leaves the
                ' amount fields empty.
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


    ''' <summary>
    ''' Fills ComboBox1 and seeds the overtime boxes and TextBox4 so the Calc methods have numbers
    ''' before any ID is picked.
    ''' </summary>
    Private Sub SalaryProcessing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With implicit conversion, the 0 is stored as the text "0".
        TextBox31.Text = 0
        ' Setting TextBox32 fires TextBox32_TextChanged. That handler writes TextBox33, which
        ' fires TextBox33_TextChanged, so TextBox22 is recomputed with Val during load.
        TextBox32.Text = 0
        TextBox33.Text = 0
        TextBox4.Text = 0
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Try
            Conn.Open()
            ' The query has no ORDER BY, so the list follows whatever order the database returns.
            ' Button13 steps through the IDs in that same order.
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

    ' The month's figures. CDbl throws on empty or non-numeric text; the caller reports it.
    Private Sub CalcOTRate()
        ' The daily rate (Basic * 12 / 365) over an 8-hour day.
        TextBox32.Text = CStr(Math.Round(CDbl(TextBox4.Text) * 12 / 365 / 8, 2))
    End Sub

    ''' <summary>
    ''' Multiplies the hours in TextBox31 by the hourly rate in TextBox32. For example, a Basic of
    ''' 3650 gives 3650 * 12 / 365 / 8 = 15, and 10 hours then gives 150.
    ''' </summary>
    Private Sub CalcOTAmount()
        TextBox33.Text = CStr(Math.Round(CDbl(TextBox31.Text) * CDbl(TextBox32.Text), 2))
    End Sub

    ''' <summary>
    ''' Adds the five amounts loaded from Earning, without rounding. For example, 3650 + 1000 + 300
    ''' + 200 + 0 = 5150.
    ''' </summary>
    Private Sub CalcAddTotal()
        TextBox30.Text = CStr(CDbl(TextBox4.Text) + CDbl(TextBox5.Text) + CDbl(TextBox6.Text) + CDbl(TextBox7.Text) + CDbl(TextBox8.Text))
    End Sub

    ''' <summary>
    ''' Sums TextBox40, TextBox41, TextBox42 and TextBox35. Writing TextBox39 fires
    ''' TextBox33_TextChanged, so net pay follows at once through Val.
    ''' </summary>
    Private Sub CalcDedTotal()
        TextBox39.Text = CStr(CDbl(TextBox40.Text) + CDbl(TextBox41.Text) + CDbl(TextBox42.Text) + CDbl(TextBox35.Text))
    End Sub

    ''' <summary>
    ''' Opening plus taken minus paid. For example, 500 + 200 - 100 = 600 in TextBox43. CalcNetPay
    ''' does not read this result.
    ''' </summary>
    Private Sub CalcClosing()
        TextBox43.Text = CStr(CDbl(TextBox36.Text) + CDbl(TextBox37.Text) - CDbl(TextBox38.Text))
    End Sub

    ''' <summary>
    ''' Reads totals already in the boxes rather than recomputing them. It must therefore run after
    ''' CalcAddTotal, CalcOTAmount and CalcDedTotal, which CalcTotals guarantees. For example, 5150
    ''' + 150 + 100 + 0 - 400 = 5000.
    ''' </summary>
    Private Sub CalcNetPay()
        TextBox22.Text = CStr(CDbl(TextBox30.Text) + CDbl(TextBox33.Text) + CDbl(TextBox28.Text) + CDbl(TextBox29.Text) - CDbl(TextBox39.Text))
    End Sub

    ''' <summary>
    ''' Recomputes the rate from TextBox4 first, so that CalcOTAmount multiplies by the new rate.
    ''' </summary>
    Private Sub Calculate()
        CalcOTRate()
        CalcTotals()
    End Sub

    ' All but the OT rate, which Save keeps as the user typed it.
    Private Sub CalcTotals()
        ' The overtime amount and the two subtotals come before CalcNetPay, which consumes them.
        ' CalcClosing stands apart and could run anywhere in this list.
        CalcOTAmount()
        CalcAddTotal()
        CalcDedTotal()
        CalcClosing()
        CalcNetPay()
    End Sub

    ''' <summary>
    ''' If one step throws, the steps after it are skipped. Boxes that were already updated keep
    ''' their new values.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Calculate()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Entering TextBox32 overwrites whatever rate was typed there with the computed one. The user
    ''' can edit it afterwards, and Save keeps that edit.
    ''' </summary>
    Private Sub TextBox32_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.GotFocus
        Try
            CalcOTRate()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Entering TextBox33 recomputes the amount from the current hours and rate.
    ''' </summary>
    Private Sub TextBox33_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.GotFocus
        Try
            CalcOTAmount()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Entering TextBox39 recomputes the deduction total. Button17 reuses this handler.
    ''' </summary>
    Private Sub TextBox39_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.GotFocus
        Try
            CalcDedTotal()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ' These fire on every keystroke and on the sets above, so Val is used and nothing is shown.
    Private Sub TextBox32_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        ' Val returns 0 for empty or non-numeric text, so typing never throws here. Editing
        ' TextBox31 alone does not run this handler; the amount only follows changes to TextBox32
        ' or a Calc call.
        TextBox33.Text = CStr(Math.Round(Val(TextBox31.Text) * Val(TextBox32.Text), 2))
    End Sub

    Private Sub TextBox33_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged, TextBox39.TextChanged
        ' Changes to TextBox30, TextBox28 or TextBox29 do not trigger this handler. Their values
        ' enter TextBox22 only on the next change to TextBox33 or TextBox39, or on a Calc call.
        TextBox22.Text = CStr(Val(TextBox30.Text) + Val(TextBox33.Text) + Val(TextBox28.Text) + Val(TextBox29.Text) - Val(TextBox39.Text))
    End Sub

    ''' <summary>
    ''' Worked example: LAmt 12000, LRate 10 and NYears 2 give 12000 * (1 + 10 / 100 * 2) / (2 * 12)
    ''' = 600 in LPay.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If (Not IsNumeric(LAmt.Text)) Then
            MessageBox.Show("Amount Should Be Numeric", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            LAmt.Focus()
            LAmt.SelectAll()
        ElseIf (Not IsNumeric(LRate.Text)) Then
            MessageBox.Show("Rate Should Be Numeric", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            LRate.Focus()
            LRate.SelectAll()
        Else
            ' Flat rate: the amount plus its yearly interest, spread over the months.
            LPay.Text = CStr(Math.Round(CDbl(LAmt.Text) * (1 + CDbl(LRate.Text) / 100 * NYears.Value) / (NYears.Value * 12), 2))
        End If
    End Sub

    ''' <summary>
    ''' Resets the loan inputs. NYears goes back to 1 rather than 0, which keeps the divisor in
    ''' Button6 nonzero. Button12 calls this too.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        LType.Text = ""
        LAmt.Text = ""
        LRate.Text = ""
        LPay.Text = ""
        NYears.Value = 1
        DateTimePicker3.Value = Date.Today
    End Sub

    ''' <summary>
    ''' Only copies the value. TextBox39 and net pay stay unchanged until CalcDedTotal runs.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TextBox40.Text = LPay.Text
    End Sub

    ''' <summary>
    ''' Uses whatever subtotals are currently on screen; it does not recompute them.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            CalcNetPay()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes TextBox30 only. Net pay does not follow until CalcNetPay runs or TextBox33 or
    ''' TextBox39 changes.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            CalcAddTotal()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks only that ComboBox1 has text. CalcTotals runs first, so the saved totals match the
    ''' boxes. If it throws, the insert is skipped. Conn.Close after the Try runs whether or not the
    ''' insert succeeded.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If (ComboBox1.Text = "") Then
            MessageBox.Show("Please Select User ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ComboBox1.Focus()
            Exit Sub
        End If
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Try
            CalcTotals()
            Conn.Open()
            ' OLE DB binds by position, so the 27 parameters added below must follow this column
            ' list exactly: one ID, nine text fields, the date, then sixteen totals.
            Dim Cmd As New OleDbCommand("insert into SalPross1 (Emply_ID,Name,Branch,Department,Profession,Basic,Housing,Food,Conveyance,OTher,SalaryDate,AddTotal,Loan,Telephone,SalaryAdvance,Others,DedTotal,OTHours,OTRate,Amount,Bonus,Commision,NetPay,Opening,Taken,Paid,Closing) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", Conn)
            Cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            ' Name, Branch, Department and Profession come first, then the five Earning amounts,
            ' each passed as the box's text.
            For Each t As TextBox In New TextBox() {TextBox1, TextBox45, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8}
                Cmd.Parameters.AddWithValue("?", t.Text)
            Next
            ' Date drops the time of day, so the SalaryDate ordering in Button16 compares whole
            ' days.
            Cmd.Parameters.AddWithValue("?", DateTimePicker2.Value.Date)
            ' AddTotal through Closing, in the same order as the column list.
            For Each t As TextBox In New TextBox() {TextBox30, TextBox40, TextBox41, TextBox42, TextBox35, TextBox39, TextBox31, TextBox32, TextBox33, TextBox28, TextBox29, TextBox22, TextBox36, TextBox37, TextBox38, TextBox43}
                Cmd.Parameters.AddWithValue("?", t.Text)
            Next
            Cmd.ExecuteNonQuery()
            MessageBox.Show("Records Are Entered", "HRMS")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Sets these boxes to "0" rather than empty so CDbl can parse them. The TextChanged handlers
    ''' fire as the boxes change and recompute TextBox33 and TextBox22 to 0. The employee fields and
    ''' Earning amounts are left alone.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        For Each t As TextBox In New TextBox() {TextBox28, TextBox29, TextBox30, TextBox22, TextBox31, TextBox32, TextBox33, TextBox40, TextBox41, TextBox42, TextBox35, TextBox39, TextBox36, TextBox37, TextBox38, TextBox43}
            t.Text = "0"
        Next
        Button7_Click(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Selecting the next index fires ComboBox1_SelectedIndexChanged, which loads that ID. With
    ''' nothing selected, the index goes from -1 to 0. At the last item the selection stays put and
    ''' only the reset runs.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If ComboBox1.SelectedIndex < ComboBox1.Items.Count - 1 Then ComboBox1.SelectedIndex += 1
        Button12_Click(Me, EventArgs.Empty)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Recomputes TextBox43 from the values currently in TextBox36, TextBox37 and TextBox38.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Try
            CalcClosing()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first row is read, which is the one with the latest SalaryDate. When the ID has no
    ''' earlier row, TextBox36 keeps "0". Rows that share a SalaryDate come back in no set order.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If Conn.State = ConnectionState.Open Then Conn.Close()
        Try
            Conn.Open()
            ' The last month's Closing is this month's Opening.
            Dim Cmd As New OleDbCommand("select Closing from SalPross1 where Emply_ID = ? order by SalaryDate desc", Conn)
            Cmd.Parameters.AddWithValue("?", ComboBox1.Text)
            Dim Dr As OleDbDataReader = Cmd.ExecuteReader
            TextBox36.Text = "0"
            If Dr.Read = True Then TextBox36.Text = Convert.ToString(Dr(0))
            Dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Runs the same recalculation as entering TextBox39, including its error message.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TextBox39_GotFocus(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Writing "0" to TextBox39 fires TextBox33_TextChanged, so net pay drops the deductions at
    ''' once.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        For Each t As TextBox In New TextBox() {TextBox40, TextBox41, TextBox42, TextBox35, TextBox39}
            t.Text = "0"
        Next
    End Sub

    ''' <summary>
    ''' Reloads the selected ID's details and Earning amounts. This overwrites any amounts edited by
    ''' hand.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ComboBox1_SelectedIndexChanged(Me, EventArgs.Empty)
    End Sub

End Class
