''' <summary>
''' Drives the payroll forms SalaryProcessing, Salary_Processing and SalaryMaster through their
''' controls and checks what they show, store and report. Tests that need employees insert UserC and
''' Earning rows with AddEmployee under T_Payroll_ ids and call Remove in Finally, so the rows go
''' even when an assertion fails. SetFigures puts the same fixed deduction and overtime figures in
''' place before Calculate (Button2) or Save (Button11). Only the opening, taken and paid figures
''' vary between calls. A Dialogs instance is created with each form, and the tests read the
''' messages the forms showed, in order, from its Messages list.
''' </summary>
Public Class PayrollTests

    ' Own employees: UserC and Earning rows; Remove also drops what the forms stored for them.
    Private Shared Sub AddEmployee(ByVal id As String, ByVal basic As String, ByVal housing As String, ByVal transport As String, ByVal fuel As String, ByVal other As String)
        ' Every employee gets the same department, profession and branch and a name built from the
        ' id, so assertions can expect Name T_Payroll_1, Accounts, Clerk and Main.
        Db.Exec("insert into UserC (User_ID,Name,Department,Profession,Branch) values (?,?,?,?,?)", id, "Name " & id, "Accounts", "Clerk", "Main")
        ' The amounts are passed as text in the order Basic, Housing, Transport, Fuel, Other.
        ' Callers that need a NULL or no Earning row at all change the row after this insert.
        Db.Exec("insert into Earning (User_ID,Name,Basic,Housing,Transport,Fuel,Other) values (?,?,?,?,?,?,?)", id, "Name " & id, basic, housing, transport, fuel, other)
    End Sub

    ''' <summary>
    ''' It deletes by id from all four tables even when an id has no rows there, so it can run in
    ''' Finally whatever point the test reached.
    ''' </summary>
    Private Shared Sub Remove(ByVal ParamArray ids As String())
        For Each id In ids
            Db.Exec("delete from UserC where User_ID = ?", id)
            Db.Exec("delete from Earning where User_ID = ?", id)
            Db.Exec("delete from SalPross1 where Emply_ID = ?", id)
            Db.Exec("delete from SalaryMaster where UserID = ?", id)
        Next
    End Sub

    ''' <summary>
    ''' Apart from the three balance parameters, every call writes the same figures. The 10 in
    ''' TextBox31 is the hour count the overtime checks use: 10 hours at a rate of 15 give the
    ''' Amount 150 stored in the save test.
    ''' </summary>
    Private Shared Sub SetFigures(ByVal f As HRManagement.SalaryProcessing, ByVal opening As String, ByVal taken As String, ByVal paid As String)
        f.TextBox31.Text = "10"
        f.TextBox28.Text = "100"
        f.TextBox29.Text = "50"
        f.TextBox40.Text = "100"
        f.TextBox41.Text = "50"
        f.TextBox42.Text = "200"
        f.TextBox35.Text = "25"
        f.TextBox36.Text = opening
        f.TextBox37.Text = taken
        f.TextBox38.Text = paid
    End Sub

    <Fact>
    Public Sub SelectedEmployeeFillsNameAndEarnings()
        Try
            ' Both employees are added first. T_Payroll_2 then loses its Earning row at once,
            ' leaving a UserC row the form can select with no earnings behind it.
            AddEmployee("T_Payroll_1", "3000", "1000", "200", "100", "50")
            AddEmployee("T_Payroll_2", "1", "1", "1", "1", "1")
            Db.Exec("delete from Earning where User_ID = ?", "T_Payroll_2")
            Using dlg As New Dialogs, f As New HRManagement.SalaryProcessing
                f.Show()
                ' T_Payroll_1 is selected first so the earning boxes hold values. The later check
                ' for empty boxes then shows that they are cleared, not just never filled.
                f.ComboBox1.SelectedItem = "T_Payroll_1"
                Assert.Equal({"Name T_Payroll_1", "Accounts", "Clerk", "Main"}, {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox45.Text})
                Assert.Equal({"3000", "1000", "200", "100", "50"}, {f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text, f.TextBox7.Text, f.TextBox8.Text})
                ' An employee with no Earning row shows no amounts, not the previous employee's.
                f.ComboBox1.SelectedItem = "T_Payroll_2"
                Assert.Equal({"Name T_Payroll_2", "", "", "", "", ""}, {f.TextBox1.Text, f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text, f.TextBox7.Text, f.TextBox8.Text})
                Assert.Empty(dlg.Messages)
            End Using
        Finally
            Remove("T_Payroll_1", "T_Payroll_2")
        End Try
    End Sub

    <Fact>
    Public Sub CalculateGivesOTTotalsDeductionsAndNetPay()
        Using dlg As New Dialogs, f As New HRManagement.SalaryProcessing
            f.Show()
            ' The five earnings add up to 3000 + 1000 + 200 + 100 + 50 = 4350, the total expected
            ' in TextBox30.
            f.TextBox4.Text = "3000"
            f.TextBox5.Text = "1000"
            f.TextBox6.Text = "200"
            f.TextBox7.Text = "100"
            f.TextBox8.Text = "50"
            SetFigures(f, "1000", "500", "300")
            ' The expected figures fit together this way. Deductions are 375 = 100 + 50 + 200 + 25
            ' from TextBox40, 41, 42 and 35. The closing is 1200 = opening 1000 + taken 500 - paid
            ' 300. The net is 4248.3 = 4350 + 123.3 + the 100 and 50 of TextBox28 and 29 - 375.
            f.Button2.PerformClick()
            ' OT rate 3000 * 12 / 365 / 8 = 12.33; 10 hours give 123.3.
            Assert.Equal({"12.33", "123.3", "4350", "375", "1200", "4248.3"}, {f.TextBox32.Text, f.TextBox33.Text, f.TextBox30.Text, f.TextBox39.Text, f.TextBox43.Text, f.TextBox22.Text})
            Assert.Empty(dlg.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SaveIsRefusedWithoutEmployeeOrWithBadFigure()
        Try
            AddEmployee("T_Payroll_1", "3000", "1000", "200", "100", "50")
            Using dlg As New Dialogs, f As New HRManagement.SalaryProcessing
                f.Show()
                ' The first Save comes before any employee is chosen and gives the first message.
                ' The second has the non-numeric paid figure x and gives a message quoting it.
                f.Button11.PerformClick()
                f.ComboBox1.SelectedItem = "T_Payroll_1"
                SetFigures(f, "0", "0", "x")
                f.Button11.PerformClick()
                Assert.Equal(2, dlg.Messages.Count)
                Assert.Equal("Please Select User ID", dlg.Messages(0))
                Assert.Contains("""x""", dlg.Messages(1))
                ' Neither refused Save may have written a SalPross1 row for the employee.
                Assert.Equal(0L, CLng(Db.Scalar("select count(*) from SalPross1 where Emply_ID = ?", "T_Payroll_1")))
            End Using
        Finally
            Remove("T_Payroll_1")
        End Try
    End Sub

    <Fact>
    Public Sub SaveStoresTheMonthAndOpeningReadsTheLastClosing()
        Try
            AddEmployee("T_Payroll_1", "3000", "1000", "200", "100", "50")
            Using dlg As New Dialogs, f As New HRManagement.SalaryProcessing
                f.Show()
                f.ComboBox1.SelectedItem = "T_Payroll_1"
                ' Before any save the employee has no earlier closing, so the opening shown is 0.
                f.Button16.PerformClick()
                Assert.Equal("0", f.TextBox36.Text)
                SetFigures(f, "1000", "500", "300")
                f.Button2.PerformClick()
                f.TextBox32.Text = "15"     ' typed over the proposed rate
                ' The net pay is read as the form shows it just before saving; the stored NetPay
                ' must equal this text.
                Dim shown = f.TextBox22.Text
                f.DateTimePicker2.Value = #1/31/2024#
                ' The January save stores the calculated figures: closing 1000 + 500 - 300 = 1200
                ' and OT Amount 15 * 10 = 150.
                f.Button11.PerformClick()
                ' The February save changes only the balance figures and skips Calculate. Its
                ' stored closing must still be 1200 + 0 - 400 = 800.
                SetFigures(f, "1200", "0", "400")
                f.DateTimePicker2.Value = #2/29/2024#
                f.Button11.PerformClick()
                Assert.Equal({"Records Are Entered", "Records Are Entered"}, dlg.Messages.ToArray())
                Dim t = Db.Rows("select SalaryDate,Name,Branch,AddTotal,DedTotal,OTRate,Amount,NetPay,Closing from SalPross1 where Emply_ID = ? order by SalaryDate", "T_Payroll_1")
                Assert.Equal(2, t.Rows.Count)
                Assert.Equal(#1/31/2024#, CDate(t.Rows(0)(0)))
                Assert.Equal({"Name T_Payroll_1", "Main", "4350", "375", "15", "150", shown, "1200"}, t.Rows(0).ItemArray.Skip(1).Select(Function(v) CStr(v)).ToArray())
                Assert.Equal("800", CStr(t.Rows(1)(8)))
                ' Button16 now takes the opening from the latest saved closing, February's 800,
                ' not January's 1200.
                f.Button16.PerformClick()
                Assert.Equal("800", f.TextBox36.Text)
            End Using
        Finally
            Remove("T_Payroll_1")
        End Try
    End Sub

    <Fact>
    Public Sub LoanInstalmentIsAppliedAsLoanDeduction()
        Using dlg As New Dialogs, f As New HRManagement.SalaryProcessing
            f.Show()
            f.LAmt.Text = "12000"
            f.LRate.Text = "5"
            f.NYears.Value = 2
            ' 5% of 12000 is 600 a year, or 1200 over 2 years. 13200 / 24 months = 550.
            f.Button6.PerformClick()
            ' 12000 plus 5% for 2 years, over 24 months.
            Assert.Equal("550", f.LPay.Text)
            ' Button8 carries the instalment shown in LPay into TextBox40.
            f.Button8.PerformClick()
            Assert.Equal("550", f.TextBox40.Text)
            ' A non-numeric rate is refused with a message, the only one this test expects.
            f.LRate.Text = "five"
            f.Button6.PerformClick()
            Assert.Equal({"Rate Should Be Numeric"}, dlg.Messages.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub BatchProratesEarningsAndSumsDeductionsPerEmployee()
        Try
            AddEmployee("T_Payroll_1", "3000", "1000", "300", "150", "60")
            AddEmployee("T_Payroll_2", "1500", "500", "150", "90", "30")
            ' T_Payroll_3 has fractional amounts. With all 30 of its days paid, its total is
            ' 1000.5 + 200.25 = 1200.75.
            AddEmployee("T_Payroll_3", "1000.5", "", "200.25", "0", "0")
            ' Setting Housing to NULL after the insert tests a database NULL, which the empty
            ' string passed to AddEmployee does not give.
            Db.Exec("update Earning set Housing = NULL where User_ID = ?", "T_Payroll_3")
            ' T_Payroll_4 gets no days at all, so only its unprorated Housing 500 remains in its
            ' total.
            AddEmployee("T_Payroll_4", "900", "500", "0", "0", "0")
            Using dlg As New Dialogs, f As New HRManagement.Salary_Processing
                f.Show()
                ' Days P, LWOP, LWP, SL, AL, H: paid days leave out LWOP and AL.
                Dim days As New Dictionary(Of String, Integer()) From {{"T_Payroll_1", {26, 2, 0, 1, 0, 1}}, {"T_Payroll_2", {20, 0, 2, 0, 4, 4}}, {"T_Payroll_3", {30, 0, 0, 0, 0, 0}}, {"T_Payroll_4", {0, 0, 0, 0, 0, 0}}}
                ' The grid also lists employees other than the test's, so each test id's row index
                ' is looked up instead of assumed.
                Dim rowOf As New Dictionary(Of String, Integer)
                For i = 0 To f.DataGridView2.Rows.Count - 1
                    Dim id = CStr(f.DataGridView2.Item(0, i).Value)
                    If days.ContainsKey(id) Then
                        rowOf(id) = i
                        For c = 0 To 5
                            ' Grid columns 1 to 6 take the day counts P, LWOP, LWP, SL, AL and H
                            ' in that order.
                            f.DataGridView2.Item(c + 1, i).Value = days(id)(c)
                        Next
                    End If
                Next
                For c = 1 To 4
                    ' T_Payroll_1 gets deductions 10, 20, 30 and 40 in DataGridView4 columns 1 to
                    ' 4. Their sum of 100 is expected in column 5.
                    f.DataGridView4.Item(c, rowOf("T_Payroll_1")).Value = c * 10
                Next
                ' For T_Payroll_1 the paid days are 30 - 2 LWOP - 0 AL = 28. Transport 300, Fuel
                ' 150 and Other 60 become 280, 140 and 56, and the total is 2800 + 1000 + 280 +
                ' 140 + 56 = 4276. T_Payroll_2 has 30 - 0 - 4 = 26 paid days, giving 1300, 130,
                ' 78, 26 and a total of 2034.
                f.Button1.PerformClick()
                ' It reads result columns 1 to 6 for one employee, rounded to 2 places so
                ' floating-point residue from the proration cannot break the equality checks.
                Dim got = Function(id As String) Enumerable.Range(1, 6).Select(Function(c) Math.Round(Convert.ToDouble(f.DataGridView3.Item(c, rowOf(id)).Value), 2)).ToArray()
                ' 30 days, 28 paid: 3000 / 30 * 28 = 2800; Housing stays whole.
                Assert.Equal({2800.0, 1000, 280, 140, 56, 4276}, got("T_Payroll_1"))
                ' 30 days, 26 paid.
                Assert.Equal({1300.0, 500, 130, 78, 26, 2034}, got("T_Payroll_2"))
                ' Cents are kept, and an empty Housing adds nothing.
                Assert.Equal(1200.75, Math.Round(Convert.ToDouble(f.DataGridView3.Item(6, rowOf("T_Payroll_3")).Value), 2))
                ' No days: nothing prorated is paid.
                Assert.Equal({0.0, 500, 0, 0, 0, 500}, got("T_Payroll_4"))
                Assert.Equal(100.0, Convert.ToDouble(f.DataGridView4.Item(5, rowOf("T_Payroll_1")).Value))
                Assert.Empty(dlg.Messages)
            End Using
        Finally
            Remove("T_Payroll_1", "T_Payroll_2", "T_Payroll_3", "T_Payroll_4")
        End Try
    End Sub

    <Fact>
    Public Sub SalaryMasterSavesARevisionAndRefusesTheSameOneAgain()
        Try
            AddEmployee("T_Payroll_1", "3000", "1000", "200", "100", "50")
            Using dlg As New Dialogs, f As New HRManagement.SalaryMaster
                f.Show()
                ' The same revision is entered twice with identical inputs. The second Save must
                ' be refused and leave only one row.
                For n = 1 To 2
                    f.C1.SelectedItem = "T_Payroll_1"
                    f.Date1.Value = #3/1/2024#
                    f.basic1.Text = "3500"
                    f.Hous1.Text = "1000"
                    f.Foo1.Text = "200"
                    f.Conv1.Text = "100"
                    f.Button1.PerformClick()
                Next
                Assert.Equal({"Records Are Entered", "The Same Revision ID Exist"}, dlg.Messages.ToArray())
                Dim t = Db.Rows("select Revision,Basic,Conveyance from SalaryMaster where UserID = ?", "T_Payroll_1")
                Assert.Equal(1, t.Rows.Count)
                ' The expected Revision is the user id followed by the date's short string, built
                ' in the current culture so the check does not rest on one date format.
                Assert.Equal({"T_Payroll_1" & #3/1/2024#.ToShortDateString, "3500", "100"}, t.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
            End Using
        Finally
            Remove("T_Payroll_1")
        End Try
    End Sub

End Class
