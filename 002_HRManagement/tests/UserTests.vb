''' <summary>
''' xUnit tests that drive the HRManagement.User form and frmJobChange through their controls,
''' setting values and calling PerformClick as a user would. Each test then checks two things: the
''' message texts collected in dlg.Messages, and the rows found through Db.Rows and Db.Scalar.
''' Lookup rows a test needs are seeded first. Every ID and name a test creates starts with T_User_,
''' so Cleanup, run from a Finally block, can remove them even when an assertion fails. Pick opens a
''' drop-down before choosing, so lists that the form fills on opening hold the newest rows.
''' </summary>
Public Class UserTests

    ' Every row these tests make has an ID starting with T_User_.
    Private Shared Sub Cleanup()
        ' The first five tables hold the employee ID in User_ID; the rest use other ID columns or
        ' none. In LIKE, "_" matches any one character, so any real row whose ID merely has this
        ' shape is deleted too.
        For Each t In {"UserC", "Earning", "UserDoc", "Memo", "Dependance"}
            Db.Exec("delete from " & t & " where User_ID like 'T_User_%'")
        Next
        Db.Exec("delete from SalaryMaster where UserID like 'T_User_%'")
        Db.Exec("delete from Costing where Employee_Id like 'T_User_%'")
        Db.Exec("delete from JobChange where Employee_Id like 'T_User_%'")
        ' Document, CosExpences and Language rows are seeded by name only, so the prefix is
        ' matched in the name column.
        Db.Exec("delete from Document where Document like 'T_User_%'")
        Db.Exec("delete from CosExpences where Expences like 'T_User_%'")
        Db.Exec("delete from Language where Language like 'T_User_%'")
    End Sub

    ' Opens a drop-down list as the user does, which fills it, and picks an item.
    Private Shared Sub Pick(ByVal cmb As ComboBox, ByVal item As String)
        cmb.DroppedDown = True
        cmb.DroppedDown = False
        ' The item is set only after the list has closed and been filled. An item not in the list
        ' leaves SelectedIndex at its current value instead of failing.
        cmb.SelectedItem = item
    End Sub

    <Fact>
    Public Sub SubmitCreatesEmployeesWithEarningsAndDocuments()
        ' The seeded document type, manager and language give cmbDocType, cmbReportingTo and
        ' cmbLanguage something to offer. T_User_0 is the first of the three UserC rows checked
        ' later.
        Db.Exec("insert into Document (Document) values ('T_User_Passport')")
        Db.Exec("insert into UserC (User_ID, Name) values ('T_User_0', 'Manager')")
        Db.Exec("insert into Language (Language) values ('T_User_Lang')")
        Try
            ' Resources in one Using are disposed in reverse order, so the form is disposed while
            ' dlg still exists.
            Using dlg As New Dialogs, f As New HRManagement.User
                f.Show()
                ' Lists hold their entries before their first opening.
                Assert.Contains("T_User_0", f.cmbReportingTo.Items.Cast(Of Object).Select(Function(v) CStr(v)))
                Assert.Contains("T_User_Lang", f.cmbLanguage.Items.Cast(Of Object).Select(Function(v) CStr(v)))
                f.TextBox1.Text = "T_User_1"
                f.TextBox2.Text = "First Tester"
                f.ComboBox1.SelectedItem = "Working"
                ' Except returns the listed countries that ComboBox6 lacks, so this passes when
                ' all four are present, in any order and among any other items.
                Assert.Empty({"Dominican Republic", "New Zealand", "South Korea", "Kuwait"}.Except(f.ComboBox6.Items.Cast(Of String)))
                f.ComboBox6.SelectedItem = "New Zealand"
                f.txtTimes.Text = "2"
                f.Button8.PerformClick()
                Pick(f.cmbDocType, "T_User_Passport")
                f.cmbStatus.SelectedItem = "With HR"
                ' Three references are added so that the middle one, P2 at row index 1, can be
                ' deleted and the save shown to keep P1 and P3.
                For Each ref In {"P1", "P2", "P3"}
                    f.txtRef.Text = ref
                    f.btnAd.PerformClick()
                Next
                f.DataGridView2.CurrentCell = f.DataGridView2.Rows(1).Cells(0)    ' as a click on the row
                ' Setting CurrentCell also selects that cell. Clearing the selection afterwards
                ' leaves row 1 as the only selected row when btnDelete is clicked.
                f.DataGridView2.ClearSelection()
                f.DataGridView2.Rows(1).Selected = True
                f.btnDelete.PerformClick()
                Assert.Equal(2, f.DataGridView2.Rows.Count)
                f.Button10.PerformClick()
                f.TextBox13.Text = "3000" : f.TextBox14.Text = "500" : f.TextBox15.Text = "200"
                f.TextBox16.Text = "100" : f.TextBox17.Text = "50"
                f.Button12.PerformClick()
                f.Button14.PerformClick()

                ' The second employee reuses every other field still on the form, so Status stays
                ' Working. txtTimes is emptied so that a blank value is checked to be stored as
                ' empty.
                f.TextBox1.Text = "T_User_2"
                f.TextBox2.Text = "Second Tester"
                f.txtTimes.Text = ""
                ' T_User_1 exists only after the first submit. The list must therefore be refilled
                ' by opening it, and the expected HOD of T_User_1 shows the pick was saved.
                Pick(f.cmbReportingTo, "T_User_1")
                f.Button14.PerformClick()

                Assert.Equal({"Records Are Entered", "Records Are Entered"}, dlg.Messages.ToArray())
                ' Ordered by User_ID, the seeded T_User_0 comes first, so the two new employees
                ' are rows 1 and 2.
                Dim u = Db.Rows("select User_ID,Name,Status,times,HOD from UserC where User_ID like 'T_User_%' order by User_ID")
                Assert.Equal(3, u.Rows.Count)
                Assert.Equal({"T_User_1", "First Tester", "Working", "2", ""}, u.Rows(1).ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
                Assert.Equal({"T_User_2", "Second Tester", "Working", "", "T_User_1"}, u.Rows(2).ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
                Dim ea = Db.Rows("select Basic,Housing,Transport,Fuel,Other,NetAmt,Daily,PaymentType from Earning where User_ID = 'T_User_1'")
                ' NetAmt 3850 is 3000 + 500 + 200 + 100 + 50. Daily 98.63 equals Basic 3000 × 12 /
                ' 365 = 98.630, rounded to two places.
                Assert.Equal({"3000", "500", "200", "100", "50", "3850", "98.63", ""}, ea.Rows(0).ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
                Dim d = Db.Rows("select User_ID,Name,Doc_type,Ref_No,IssueDate,status from UserDoc where User_ID like 'T_User_%' order by Ref_No")
                ' Only two rows exist across both submits, so the grid's documents are stored with
                ' the first employee alone.
                Assert.Equal(2, d.Rows.Count)
                ' IssueDate is compared with the picker's own text, so the test depends on no
                ' fixed date or format.
                Assert.Equal({"T_User_1", "First Tester", "T_User_Passport", "P1", f.DtIssu.Text, "With HR"}, d.Rows(0).ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
                Assert.Equal("P3", d.Rows(1)(3))
                Assert.Equal("New Zealand", Db.Rows("select Nationality from UserC where User_ID = 'T_User_1'").Rows(0)(0))
            End Using
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub SubmitRefusesEmptyIdBadAmountAndTakenId()
        Db.Exec("insert into UserC (User_ID, Name) values ('T_User_3', 'Taken')")
        Try
            Using dlg As New Dialogs, f As New HRManagement.User
                f.Show()
                f.TabControl1.SelectedTab = f.TabPage4
                f.TextBox2.Text = "Someone"
                ' Every amount is 0 so that each click fails on exactly one check: first the empty
                ' ID, then "abc", then the taken ID.
                For Each t In {f.TextBox13, f.TextBox14, f.TextBox15, f.TextBox16, f.TextBox17}
                    t.Text = "0"
                Next
                f.Button14.PerformClick()
                f.TextBox1.Text = "T_User_3"
                f.TextBox15.Text = "abc"
                f.Button14.PerformClick()
                f.TextBox15.Text = "0"
                f.Button14.PerformClick()
                ' The order shows the ID check runs before the amount check, and the amount check
                ' before the taken-ID check, because T_User_3 already existed at the second click.
                Assert.Equal({"Please Enter User ID", "Amount Should Be Numeric", "The User Exist"}, dlg.Messages.ToArray())
                Assert.Equal("Taken", Db.Scalar("select Name from UserC where User_ID = 'T_User_3'"))
                Assert.Null(Db.Scalar("select User_ID from Earning where User_ID = 'T_User_3'"))
            End Using
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub MemoIsSavedAndListed()
        Try
            Using dlg As New Dialogs, f As New HRManagement.User
                f.Show()
                f.TextBox1.Text = "T_User_4"
                f.TextBox2.Text = "Memo Tester"
                f.TabControl1.SelectedTab = f.TabPage5
                f.ComboBox12.SelectedItem = "Letter"
                f.TextBox27.Text = "Late twice"
                f.Button1.PerformClick()
                Assert.Empty(dlg.Messages)
                Assert.Equal("Late twice", Db.Scalar("select Remarks from Memo where User_ID = 'T_User_4' and Type = 'Letter'"))
                Assert.Equal(1, f.DataGridView1.Rows.Count)
                Assert.Equal("Late twice", f.DataGridView1.Rows(0).Cells("Column2").Value)
            End Using
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub DependantsAreSavedLessTheDeletedOne()
        Try
            Using dlg As New Dialogs, f As New HRManagement.User
                f.Show()
                f.TextBox1.Text = "T_User_5"
                f.TabControl1.SelectedTab = f.TabPage7
                For Each name In {"Ann", "Bob"}
                    f.txtSpouseName.Text = name
                    f.cmbRelation.SelectedItem = "Daughter"
                    f.rdbYes.Checked = True
                    f.btnAdd.PerformClick()
                Next
                f.ListView1.Items(1).Selected = True
                f.Button30.PerformClick()
                f.Button29.PerformClick()
                Assert.Equal({"Records Are Entered"}, dlg.Messages.ToArray())
                Dim r = Db.Rows("select SpouseName,Relation,DOB,TicketEligibility from Dependance where User_ID = 'T_User_5'")
                Assert.Equal(1, r.Rows.Count)
                Assert.Equal({"Ann", "Daughter", f.dtDOB.Text, "Yes"}, r.Rows(0).ItemArray.Select(Function(v) Convert.ToString(v)).ToArray())
                Assert.Equal(0, f.ListView1.Items.Count)
            End Using
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub CostingIsAddedAndDeleted()
        Db.Exec("insert into CosExpences (Expences) values ('T_User_Visa')")
        Try
            Using dlg As New Dialogs, f As New HRManagement.User
                f.Show()
                f.TextBox1.Text = "T_User_6"
                f.TabControl1.SelectedTab = f.TabPage8
                ' IndexOf finds the seeded expense among the items. If it were missing, the -1
                ' would make SetItemChecked throw ArgumentOutOfRangeException.
                f.CheckedListBox1.SetItemChecked(f.CheckedListBox1.Items.IndexOf("T_User_Visa"), True)
                ' btnAddCos writes to Costing at once, with no separate submit, and unchecks the
                ' items.
                f.btnAddCos.PerformClick()
                Assert.Equal("T_User_Visa", Db.Scalar("select Costing from Costing where Employee_Id = 'T_User_6'"))
                Assert.Equal(0, f.CheckedListBox1.CheckedItems.Count)
                Assert.Equal(1, f.DataGridView3.Rows.Count)
                ' btnDelCos works from the current cell's row, so that cell is set before the
                ' click.
                f.DataGridView3.CurrentCell = f.DataGridView3.Rows(0).Cells(0)
                f.btnDelCos.PerformClick()
                Assert.Null(Db.Scalar("select Costing from Costing where Employee_Id = 'T_User_6'"))
                Assert.Equal(0, f.DataGridView3.Rows.Count)
                Assert.Empty(dlg.Messages)
            End Using
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub RevisionIsSavedOnceAndLoadedBackIntoEarnings()
        Try
            Using dlg As New Dialogs
                Using f As New HRManagement.User
                    f.Show()
                    f.TextBox1.Text = "T_User_7"
                    f.TextBox13.Text = "4000" : f.TextBox14.Text = "600" : f.TextBox15.Text = "300" : f.TextBox16.Text = "150"
                    f.Button26.Visible = True   ' hidden in the form; shown here so it can be clicked
                    ' The second click, with the same amounts, is refused as the same revision.
                    ' This is why ComboBox16 later holds one item.
                    f.Button26.PerformClick()
                    f.Button26.PerformClick()
                End Using
                Assert.Equal({"Records Are Entered", "The Same Revision ID Exist"}, dlg.Messages.ToArray())
                ' A fresh form proves the revision is read back from the database, not kept in the
                ' first form.
                Using f As New HRManagement.User
                    f.Show()
                    f.TextBox1.Text = "T_User_7"
                    f.Button8.PerformClick()
                    f.Button10.PerformClick()
                    Assert.Equal(1, f.ComboBox16.Items.Count)
                    f.ComboBox16.SelectedIndex = 0
                    Assert.Equal({"4000", "600", "300", "150"}, {f.TextBox13.Text, f.TextBox14.Text, f.TextBox15.Text, f.TextBox16.Text})
                End Using
            End Using
        Finally
            Cleanup()
        End Try
    End Sub

    <Fact>
    Public Sub JobChangeApproveOpensTheEmployeeAndRejectDoesNot()
        ' Both rows are addressed to T_User_HR, which the form receives through form1TextBoxValue
        ' before Show.
        Db.Exec("insert into JobChange (Employee_Id, SubmittedTo) values ('T_User_8', 'T_User_HR'), ('T_User_9', 'T_User_HR')")
        Try
            Using dlg As New Dialogs, f As New HRManagement.frmJobChange
                f.form1TextBoxValue = "T_User_HR"
                f.Show()
                Pick(f.cmbEmpID, "T_User_8")
                f.btnApprove.PerformClick()
                ' Single fails unless exactly one User form is open, so approving must open one,
                ' filled with T_User_8.
                Dim u = Application.OpenForms.OfType(Of HRManagement.User)().Single()
                Assert.Equal("T_User_8", u.TextBox1.Text)
                ' Closing it lets the check after Reject show whether rejecting opens a User form
                ' of its own.
                u.Close()
                Pick(f.cmbEmpID, "T_User_9")
                f.btnReject.PerformClick()
                Assert.Empty(Application.OpenForms.OfType(Of HRManagement.User)())
                Assert.Equal({"Job Change Approved For Employee With ID T_User_8", "Job Change Rejected For Employee With ID T_User_9"}, dlg.Messages.ToArray())
                Assert.Equal("Approved", Db.Scalar("select SubmittedTo from JobChange where Employee_Id = 'T_User_8'"))
                Assert.Equal("Rejected", Db.Scalar("select SubmittedTo from JobChange where Employee_Id = 'T_User_9'"))
            End Using
        Finally
            Cleanup()
        End Try
    End Sub

End Class
