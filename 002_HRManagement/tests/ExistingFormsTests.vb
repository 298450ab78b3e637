''' <summary>
''' The screens opened directly (behind the full-version menu items): each one driven through its
''' own controls against the database. Rows are the tests' own ('T_forms_...'), deleted at the end.
''' </summary>
Public Class ExistingFormsTests

    ' A user opens a drop-down list: that loads its items.
    Private Shared Sub Pick(ByVal cmb As ComboBox, ByVal item As String)
        ' Without this open-and-close, setting SelectedItem to a value not yet in the list would
        ' leave the selection as it was.
        cmb.DroppedDown = True
        cmb.DroppedDown = False
        cmb.SelectedItem = item
    End Sub

    ' ---- frmJobName ----

    <Fact>
    Public Sub JobNameAddsUpdatesAndDeletesJob()
        Try
            ' Seeds a profession so the cmbProfession pick below finds an item; Finally removes it
            ' after the job.
            Db.Exec("insert into Prof values(?)", "T_forms_Prof")
            ' Dialogs is created before Show so any message box raised by Load or a click is
            ' answered and recorded instead of blocking the test thread.
            Using dlg As New Dialogs, f As New HRManagement.frmJobName
                f.Show()
                f.txtJobCode.Text = "T_forms_1"
                f.txtJobName.Text = "Filing"
                f.txtWeightage.Text = "2.5"
                Pick(f.cmbProfession, "T_forms_Prof")
                f.txtDescription.Text = "Files the papers"
                f.btnAdd.PerformClick()
                ' No message box after Add is how the test tells a stored row from a refusal.
                Assert.Empty(dlg.Messages)
                Dim r = Db.Rows("select Job_Name, Weightage, Profession, Description from Jobs where Job_Code = ?", "T_forms_1").Rows(0)
                ' Every column is read back through CStr, so the weightage is compared as text.
                Assert.Equal({"Filing", "2.5", "T_forms_Prof", "Files the papers"}, r.ItemArray.Select(Function(v) CStr(v)).ToArray())

                ' Update works from the grid: the row whose first cell is the job code is made
                ' current and its Job_Name cell edited. The next assertion shows the form saves
                ' the current row's cells.
                Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(g) CStr(g.Cells(0).Value) = "T_forms_1")
                f.DataGridView1.CurrentCell = row.Cells(1)
                row.Cells(1).Value = "Filing and typing"
                f.btnUpdate.PerformClick()
                Assert.Equal("Filing and typing", Db.Scalar("select Job_Name from Jobs where Job_Code = ?", "T_forms_1"))
                ' Delete acts on the same current row, with no reselection.
                f.btnDelete.PerformClick()
                Assert.Equal(0, Db.Rows("select * from Jobs where Job_Code = ?", "T_forms_1").Rows.Count)
            End Using
        Finally
            ' Runs even when an assertion fails midway; the job goes before the profession it
            ' refers to.
            Db.Exec("delete from Jobs where Job_Code = ?", "T_forms_1")
            Db.Exec("delete from Prof where Profession = ?", "T_forms_Prof")
        End Try
    End Sub

    <Fact>
    Public Sub JobNameRefusesNonNumericWeightage()
        Using dlg As New Dialogs, f As New HRManagement.frmJobName
            f.Show()
            f.txtJobCode.Text = "T_forms_2"
            f.txtJobName.Text = "Filing"
            ' A non-numeric weightage must give exactly one message and store no row, so no
            ' cleanup is needed.
            f.txtWeightage.Text = "high"
            f.btnAdd.PerformClick()
            Assert.Equal({"Weightage Should Be Numeric"}, dlg.Messages.ToArray())
            Assert.Equal(0, Db.Rows("select * from Jobs where Job_Code = ?", "T_forms_2").Rows.Count)
        End Using
    End Sub

    ' ---- frmSetPeriod ----

    <Fact>
    Public Sub SetPeriodKeepsOneRowWithThePeriod()
        ' Snapshot of whatever period rows exist, restored in Finally.
        Dim before = Db.Rows("select * from period")
        Try
            Using dlg As New Dialogs, f As New HRManagement.frmSetPeriod
                f.Show()
                f.txtPeriod.Text = "7"
                f.btnSubmit.PerformClick()
                Assert.Empty(dlg.Messages)
                ' A successful submit closes the form, and closing a modeless form that was shown
                ' disposes it.
                Assert.True(f.IsDisposed)
            End Using
            ' A failed insert keeps the old period.
            Using dlg As New Dialogs, f As New HRManagement.frmSetPeriod
                f.Show()
                f.txtPeriod.Text = "1,000"
                f.btnSubmit.PerformClick()
                ' Exactly one message is expected from the refused value.
                Assert.Single(dlg.Messages)
            End Using
            ' After both forms there is exactly one row holding 7, so the first submit replaced
            ' any earlier rows.
            Assert.Equal({7.0}, Db.Rows("select * from period").Rows.Cast(Of DataRow)().Select(Function(r) CDbl(r(0))).ToArray())
        Finally
            ' Restore: clear the table, then put back each snapshot row's single column.
            Db.Exec("delete from period")
            For Each r As DataRow In before.Rows
                Db.Exec("insert into period values(?)", r(0))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub SetPeriodRefusesEmptyPeriod()
        Using dlg As New Dialogs, f As New HRManagement.frmSetPeriod
            f.Show()
            f.txtPeriod.Text = ""
            f.btnSubmit.PerformClick()
            ' An empty period gives only this prompt.
            Assert.Equal({"Please Enter The Period"}, dlg.Messages.ToArray())
        End Using
    End Sub

    ' ---- frmGrading ----

    <Fact>
    Public Sub GradingAddsUpdatesAndDeletesGrade()
        Try
            ' Seeds two Checks values; the Maximum assertion below shows the form's range reaches
            ' the largest seeded value.
            Db.Exec("insert into Checks values(?), (?)", 10.25, 9071.5)
            Using dlg As New Dialogs, f As New HRManagement.frmGrading
                f.Show()
                Assert.True(f.cmbTo.Maximum >= 9071.5D)
                f.txtGrading.Text = "T_forms_1"
                ' 10.5 lies inside the seeded range of 10.25 to 9071.5.
                f.cmbFrom.Value = 10.5D
                f.cmbTo.Value = 9071.5D
                f.btnAdd.PerformClick()
                Dim r = Db.Rows("select fromVal, toVal from Grading where gradingName = ?", "T_forms_1").Rows(0)
                ' fromVal and toVal are compared as Double, so either numeric column type passes.
                Assert.Equal({10.5, 9071.5}, {CDbl(r(0)), CDbl(r(1))})

                Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(g) CStr(g.Cells(0).Value) = "T_forms_1")
                ' Column 2 holds toVal. Editing it to 20 and pressing Update must store 20.
                f.DataGridView1.CurrentCell = row.Cells(2)
                row.Cells(2).Value = 20
                f.btnUpdate.PerformClick()
                Assert.Equal(20.0, CDbl(Db.Scalar("select toVal from Grading where gradingName = ?", "T_forms_1")))
                f.btnDelete.PerformClick()
                Assert.Equal(0, Db.Rows("select * from Grading where gradingName = ?", "T_forms_1").Rows.Count)
                ' Checked only at the end, so a message from the add, the update or the delete
                ' fails the test.
                Assert.Empty(dlg.Messages)
            End Using
        Finally
            Db.Exec("delete from Grading where gradingName = ?", "T_forms_1")
            ' Removes only the two seeded Checks values.
            Db.Exec("delete from Checks where checkValue in (?, ?)", 10.25, 9071.5)
        End Try
    End Sub

    <Fact>
    Public Sub GradingRefusesEmptyName()
        Using dlg As New Dialogs, f As New HRManagement.frmGrading
            f.Show()
            ' Counted before the add, so other Grading rows in the database do not matter.
            Dim n = Db.Rows("select * from Grading").Rows.Count
            f.txtGrading.Text = " "
            f.btnAdd.PerformClick()
            Assert.Equal({"Please Enter Grading Name"}, dlg.Messages.ToArray())
            ' A single space is refused and the row count is unchanged, so the form trims before
            ' it checks.
            Assert.Equal(n, Db.Rows("select * from Grading").Rows.Count)
        End Using
    End Sub

    ' ---- frmLeaveSettlement ----

    <Fact>
    Public Sub LeaveSettlementShowsNameOfChosenEmployee()
        Try
            ' Only User_ID and Name are seeded; picking the ID must fill txtName from that row.
            Db.Exec("insert into UserC (User_ID, Name) values(?, ?)", "T_forms_1", "Test Employee")
            Using dlg As New Dialogs, f As New HRManagement.frmLeaveSettlement
                f.Show()
                Pick(f.cmbID, "T_forms_1")
                Assert.Equal("Test Employee", f.txtName.Text)
                Assert.Empty(dlg.Messages)
            End Using
        Finally
            Db.Exec("delete from UserC where User_ID = ?", "T_forms_1")
        End Try
    End Sub

    ' ---- frmRescheduleTraining ----

    <Fact>
    Public Sub RescheduleTrainingMovesDatesAndKeepsDays()
        Try
            ' Dates are stored as short-date text in the current culture, and the read-back below
            ' builds its expected values the same way.
            Db.Exec("insert into Training (Id, Name, DFrom, dTo, Days) values(?, ?, ?, ?, ?)", "T_forms_1", "Safety",
                    #1/10/2024#.ToShortDateString, #1/12/2024#.ToShortDateString, 3)
            Using dlg As New Dialogs, f As New HRManagement.frmRescheduleTraining
                f.Show()
                Pick(f.cmbID, "T_forms_1")
                ' Picking the training loads its stored end date into dtScTo.
                Assert.Equal(#1/12/2024#, f.dtScTo.Value.Date)
                ' Worked example: the training ran 10 to 12 January over 3 days. Moving the start
                ' to 20 February must give an end of 20 + 3 − 1 = 22 February, with Days still 3.
                f.dtScFrom.Value = #2/20/2024#
                f.btnUpdate.PerformClick()
                Assert.Empty(dlg.Messages)
            End Using
            ' Read after the form is disposed, so this checks what was written, not what the
            ' controls showed.
            Dim r = Db.Rows("select DFrom, dTo, Days from Training where Id = ?", "T_forms_1").Rows(0)
            Assert.Equal({#2/20/2024#.ToShortDateString, #2/22/2024#.ToShortDateString, "3"}, {CStr(r(0)), CStr(r(1)), CStr(r(2))})
        Finally
            Db.Exec("delete from Training where Id = ?", "T_forms_1")
        End Try
    End Sub

    <Fact>
    Public Sub RescheduleTrainingAsksForTrainingId()
        Using dlg As New Dialogs, f As New HRManagement.frmRescheduleTraining
            f.Show()
            ' Update with no training picked must only prompt.
            f.btnUpdate.PerformClick()
            Assert.Equal({"Please Select Training ID"}, dlg.Messages.ToArray())
        End Using
    End Sub

    ' ---- Permission ----

    Private Shared Function Flags(ByVal id As String) As String
        ' Joins every column after the first (User_ID) in table order, giving one '0' or '1'
        ' character per permission.
        Return String.Concat(Db.Rows("select * from permission where User_ID = ?", id).Rows(0).ItemArray.Skip(1))
    End Function

    <Fact>
    Public Sub PermissionSavesNewRowThenUpdatesIt()
        Try
            Db.Exec("insert into UserC (User_ID, Name) values(?, ?)", "T_forms_1", "Test Employee")
            Using dlg As New Dialogs, f As New HRManagement.Permission
                f.Show()
                ' Permission's list is already filled after Show, so SelectedItem is set without
                ' Pick; the choice fills TextBox1 with the employee's name.
                f.ComboBox1.SelectedItem = "T_forms_1"
                Assert.Equal("Test Employee", f.TextBox1.Text)
                f.CheckBox1.Checked = True
                f.CheckBox26.Checked = True
                f.CheckBox17.Checked = True
                ' Button7 is on TabPage6, and PerformClick clicks only a button that can be
                ' selected, which needs its tab page showing.
                f.TabControl1.SelectedTab = f.TabPage6
                f.Button7.PerformClick()
                ' User_Creation, Loan_Application and Time_Sheet
                Assert.Equal("1000000010000000001000000000", Flags("T_forms_1"))
                ' Worked flags: the first save set characters 1, 9 and 19. Clearing CheckBox1 and
                ' setting CheckBox16 leaves 9 and 19 and sets 28, the last column.
                f.CheckBox1.Checked = False
                f.CheckBox16.Checked = True
                f.Button7.PerformClick()
                Assert.Equal("0000000010000000001000000001", Flags("T_forms_1"))
                ' The first save inserts the row ("Applied"); the second finds it and updates
                ' ("Updated").
                Assert.Equal({"Settings Applied", "Settings Updated"}, dlg.Messages.ToArray())
            End Using
        Finally
            Db.Exec("delete from permission where User_ID = ?", "T_forms_1")
            Db.Exec("delete from UserC where User_ID = ?", "T_forms_1")
        End Try
    End Sub

    <Fact>
    Public Sub PermissionShowsStoredFlags()
        Try
            Db.Exec("insert into UserC (User_ID, Name) values(?, ?)", "T_forms_1", "Test Employee")
            ' Four named columns are set to '1'; the rest get whatever the table defaults to.
            Db.Exec("insert into permission (User_ID, Memos, Change_Password, Time_Sheet, Bank_Transaction) values(?, '1', '1', '1', '1')", "T_forms_1")
            Using dlg As New Dialogs, f As New HRManagement.Permission
                f.Show()
                ' CheckBox1 is checked before the employee is chosen, so the assertion shows that
                ' choosing resets every box, not only those stored as '1'. Memos, Change_Password,
                ' Time_Sheet and Bank_Transaction show in CheckBox28, CheckBox12, CheckBox17 and
                ' CheckBox25.
                f.CheckBox1.Checked = True
                f.ComboBox1.SelectedItem = "T_forms_1"
                Assert.Equal({False, True, True, True, True},
                             {f.CheckBox1.Checked, f.CheckBox28.Checked, f.CheckBox12.Checked, f.CheckBox17.Checked, f.CheckBox25.Checked})
            End Using
        Finally
            Db.Exec("delete from permission where User_ID = ?", "T_forms_1")
            Db.Exec("delete from UserC where User_ID = ?", "T_forms_1")
        End Try
    End Sub

    <Fact>
    Public Sub PermissionAsksForEmployeeBeforeSaving()
        Using dlg As New Dialogs, f As New HRManagement.Permission
            f.Show()
            ' Even with the tab showing, saving without an employee is refused with this message.
            f.TabControl1.SelectedTab = f.TabPage6
            f.Button7.PerformClick()
            Assert.Equal({"Please Select The EmployeeID And Then Press Enter"}, dlg.Messages.ToArray())
        End Using
    End Sub

    ' ---- AdminDocument ----

    ' The head of department T_forms_H sees T_forms_1's request for a passport.
    Private Shared Function OpenAdminDocument(ByVal status As String) As HRManagement.AdminDocument
        ' Head and requester share T_forms_Dept. The Status_Details row is inserted positionally
        ' as requester, document, department and status.
        Db.Exec("insert into UserC (User_ID, Name, Department, Profession) values(?, ?, ?, ?)", "T_forms_H", "Head", "T_forms_Dept", "Manager")
        Db.Exec("insert into UserC (User_ID, Name, Department, Profession) values(?, ?, ?, ?)", "T_forms_1", "Test Employee", "T_forms_Dept", "Clerk")
        Db.Exec("insert into Status_Details values(?, ?, ?, ?)", "T_forms_1", "Passport", "T_forms_Dept", status)
        Dim f As New HRManagement.AdminDocument
        ' Set before Show so the form loads with the head's ID; ComboBox1 then offers "Request
        ' From" plus each requester's ID, and ListBox1 that request's documents.
        f.form1TextBoxValue = "T_forms_H"
        f.Show()
        f.ComboBox1.SelectedItem = "Request From T_forms_1"
        f.ListBox1.SelectedItem = "Passport"
        Return f
    End Function

    Private Shared Sub DeleteAdminDocumentRows()
        Db.Exec("delete from Status_Details where User_ID = ?", "T_forms_1")
        Db.Exec("delete from UserC where User_ID in (?, ?)", "T_forms_H", "T_forms_1")
    End Sub

    Private Shared Function StoredStatus() As String
        ' Status of the only Status_Details row seeded for T_forms_1.
        Return CStr(Db.Scalar("select status from Status_Details where User_ID = ?", "T_forms_1"))
    End Function

    <Fact>
    Public Sub AdminDocumentApprovesRequest()
        Try
            ' Approve or Reject before a request is chosen does nothing.
            Using unchosen As New HRManagement.AdminDocument
                unchosen.Show()
                unchosen.Button1.PerformClick()
                unchosen.Button2.PerformClick()
            End Using
            Using dlg As New Dialogs, f = OpenAdminDocument("Submitted For Dept_Head Approval")
                ' Labels 6, 8 and 3 show the requester's department, profession and name.
                Assert.Equal({"T_forms_Dept", "Clerk", "Test Employee"}, {f.Label6.Text, f.Label8.Text, f.Label3.Text})
                f.Button1.PerformClick()
                ' Approve moves "Submitted For Dept_Head Approval" to "Approved Pending Issue" in
                ' both the table and Label4.
                Assert.Equal("Approved Pending Issue", StoredStatus())
                Assert.Equal("Approved Pending Issue", f.Label4.Text)
                Assert.Empty(dlg.Messages)
            End Using
        Finally
            DeleteAdminDocumentRows()
        End Try
    End Sub

    <Fact>
    Public Sub AdminDocumentRejectsRequest()
        Try
            Using dlg As New Dialogs, f = OpenAdminDocument("Submitted For Dept_Head Approval")
                f.Button2.PerformClick()
                ' Reject stores its text in the table and shows it in Label4.
                Assert.Equal("Rejected apply again or contact manager", StoredStatus())
                Assert.Equal("Rejected apply again or contact manager", f.Label4.Text)
            End Using
        Finally
            DeleteAdminDocumentRows()
        End Try
    End Sub

    <Fact>
    Public Sub AdminDocumentTellsRequestIsAlreadyApproved()
        Try
            Using dlg As New Dialogs, f = OpenAdminDocument("Approved Pending Issue")
                ' For a request already approved the reject button is hidden, and Approve only
                ' reports this; the stored status is unchanged.
                Assert.False(f.Button2.Visible)
                f.Button1.PerformClick()
                Assert.Equal("Already approved & now in HR dept", f.Label4.Text)
                Assert.Equal("Approved Pending Issue", StoredStatus())
            End Using
        Finally
            DeleteAdminDocumentRows()
        End Try
    End Sub

    ' ---- Reqstatus ----

    <Fact>
    Public Sub ReqstatusListsEmployeesRequests()
        Try
            ' Rows are inserted positionally into all the columns of three tables, all keyed on
            ' T_forms_1.
            Db.Exec("insert into Emply_Leave_Request values(?, ?, ?, ?, ?, ?)", "T_forms_1", "Annual", "01/10/2024", "01/12/2024", "3", "Pending")
            Db.Exec("insert into Status_Details values(?, ?, ?, ?)", "T_forms_1", "Passport", "Sales", "Issued To Employee")
            Db.Exec("insert into LoanApp values(?, ?, ?, ?, ?)", "T_forms_1", "02/01/2024", "5000", "10", "Approved")
            Using dlg As New Dialogs, f As New HRManagement.Reqstatus
                ' Set before Show so the lists are filled for this employee at load.
                f.form1TextBoxValue = "T_forms_1"
                f.Show()
                ' Flattens each ListView into its item and subitem texts joined by "|", so both
                ' values and column order are checked.
                Dim texts = Function(lv As ListView) String.Join("|", lv.Items.Cast(Of ListViewItem)().SelectMany(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem)()).Select(Function(s) s.Text))
                Assert.Equal("Annual|01/10/2024|01/12/2024|3|Pending", texts(f.ListView4))
                ' The shown order (document, status, department) differs from the stored order, so
                ' the form picks and arranges its columns.
                Assert.Equal("Passport|Issued To Employee|Sales", texts(f.ListView1))
                ' The loan's employee ID column is not shown.
                Assert.Equal("02/01/2024|5000|10|Approved", texts(f.ListView2))
                Assert.Empty(dlg.Messages)
            End Using
        Finally
            Db.Exec("delete from Emply_Leave_Request where User_ID = ?", "T_forms_1")
            Db.Exec("delete from Status_Details where User_ID = ?", "T_forms_1")
            ' LoanApp keys the employee on EmplyID, not User_ID.
            Db.Exec("delete from LoanApp where EmplyID = ?", "T_forms_1")
        End Try
    End Sub

End Class
