''' <summary>
''' Report screens: each shows, in its report viewer, exactly the rows of the employee, id or month
''' picked. The rows are the tests' own (ids T_reports_...), deleted in Finally.
''' </summary>
Public Class ReportTests

    Private Const E1 As String = "T_reports_1"
    Private Const E2 As String = "T_reports_2"

    ' The values of one column of the viewer's grid for a table.
    Private Shared Function Shown(ByVal viewer As Control, ByVal table As String, ByVal column As String) As String()
        ' Find searches the viewer at any depth for a control named grid plus the table name. When
        ' none exists, it returns an empty array and the indexing throws, failing the test.
        Dim grid = CType(viewer.Controls.Find("grid" & table, True)(0), DataGridView)
        ' Cells are read by column name and turned into strings, so the assertions compare text
        ' such as 100, in the grid's row order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(column).Value)).ToArray()
    End Function

    ' The ReportView that a report form opened last.
    Private Shared Function OpenedView() As HRManagement.ReportView
        ' Last takes the most recently added ReportView in OpenForms. With no viewer open, Last
        ' throws.
        Return Application.OpenForms.OfType(Of HRManagement.ReportView)().Last()
    End Function

    Private Shared Sub AddEmployees()
        ' Both employees share department T_reports_D, which the recommendation test also inserts
        ' into Department and picks when submitting.
        Db.Exec("insert into UserC (User_ID, Name, Department) values (?,'One','T_reports_D'), (?,'Two','T_reports_D')", E1, E2)
    End Sub

    Private Shared Sub DeleteRows(ByVal table As String, ByVal column As String)
        ' The like pattern takes every value starting with T_reports in the given column. One call
        ' therefore clears all of these tests' rows from a table, whatever id, job, grading or
        ' department key they used.
        Db.Exec("delete from " & table & " where " & column & " like 'T\_reports%'")
    End Sub

    <Fact>
    Public Sub JobDescriptionShowsTheEmployeesRows()
        Db.Exec("insert into jobDescription (Employee_Id, Name) values (?,'One'), (?,'Two')", E1, E2)
        ' Two detail rows belong to E1 and one to E2, so seeing only a and b shows the details are
        ' limited to the chosen employee.
        Db.Exec("insert into JobDescriptionDetails values (?,1,'a'), (?,2,'b'), (?,1,'c')", E1, E1, E2)
        Db.Exec("insert into Jobs (Job_Code, Job_Name) values ('T_reports_J','job')")
        Try
            ' The form gets its employee from Module1.empId, so the id is set before the form is
            ' shown.
            HRManagement.Module1.empId = E1
            Using dlg As New Dialogs, f As New HRManagement.frmPrintJobDescription
                f.Show()
                ' The pump gives the viewer time to fill its grids before they are read.
                Dialogs.Pump(200)
                Assert.Empty(dlg.Messages)
                Assert.Equal({E1}, Shown(f.CrystalReportViewer1, "jobDescription", "Employee_Id"))
                Assert.Equal({"a", "b"}, Shown(f.CrystalReportViewer1, "JobDescriptionDetails", "JobName"))
                ' The Jobs row carries no employee id and other rows may sit beside it, so
                ' Contains is used here instead of an exact match.
                Assert.Contains("T_reports_J", Shown(f.CrystalReportViewer1, "Jobs", "Job_Code"))
            End Using
        Finally
            DeleteRows("jobDescription", "Employee_Id")
            DeleteRows("JobDescriptionDetails", "Employee_Id")
            DeleteRows("Jobs", "Job_Code")
        End Try
    End Sub

    <Fact>
    Public Sub PrintRecommentShowsTheEmployeesAppraisal()
        ' E1 has two appraisal rows and E2 has one, so only E1's two may reach the report.
        Db.Exec("insert into Appraisal (Employee_Id, Slno) values (?,1), (?,2), (?,1)", E1, E1, E2)
        Try
            ' This form reads tmpStrID, not the empId used by the job description test.
            HRManagement.Module1.tmpStrID = E1
            Using dlg As New Dialogs, f As New HRManagement.frmPrintRecomment
                f.Show()
                Dialogs.Pump(200)
                Assert.Equal({E1, E1}, Shown(f.CrystalReportViewer1, "Appraisal", "Employee_Id"))
            End Using
        Finally
            DeleteRows("Appraisal", "Employee_Id")
        End Try
    End Sub

    <Fact>
    Public Sub PerformanceReportShowsTheEmployeesRowsOfTheDate()
        ' Dates are inserted and compared as short date strings in the current culture.
        Dim d1 = New Date(1991, 7, 15).ToShortDateString, d2 = New Date(1991, 7, 16).ToShortDateString
        Dim d3 = New Date(1991, 7, 17).ToShortDateString
        ' E1 has rows on d1 and d2, and E2 on d1 and d3. Only E1 on d1 carries job j1.
        Db.Exec("insert into PerformanceReportingDetails values (?,?,'j1',1), (?,?,'j2',2), (?,?,'j3',3), (?,?,'j4',4)", E1, d1, E1, d2, E2, d1, E2, d3)
        Try
            Using dlg As New Dialogs, f As New HRManagement.frmPerformanceReportingDetails
                f.Show()
                ' The first Show, with no employee chosen, gives the first expected message.
                f.btnShow.PerformClick()
                f.cmbEmpID.SelectedItem = E1
                ' With an employee but no date, Show gives the second message. By now cmbDate
                ' lists only E1's dates d1 and d2, without E2's d3.
                f.btnShow.PerformClick()
                ' The dates are sorted before comparing because the order the combo lists them in
                ' is not part of the check.
                Assert.Equal({d1, d2}, f.cmbDate.Items.Cast(Of String)().OrderBy(Function(d) CDate(d)).ToArray())
                f.cmbDate.SelectedItem = d1
                f.btnShow.PerformClick()
                Assert.Equal({"Please Select Employee ID", "Please Select Date"}, dlg.Messages.ToArray())
                ' Seeing j1 alone shows the filter uses both employee and date: j2 is E1 on
                ' another day, and j3 is another employee on d1.
                Assert.Equal({"j1"}, Shown(f.CrystalReportViewer1, "PerformanceReportingDetails", "Job"))
            End Using
        Finally
            DeleteRows("PerformanceReportingDetails", "Employee_Id")
        End Try
    End Sub

    <Fact>
    Public Sub TrainingCertificationShowsTheTrainingAndEmployee()
        AddEmployees()
        Db.Exec("insert into Training (Id, Name) values ('T_reports_TR1','first'), ('T_reports_TR2','second')")
        ' E1 attends both trainings and E2 attends only TR1. TR1's attendees are therefore E1 and
        ' E2, and TR1 has two attendance rows.
        Db.Exec("insert into TrainingAttendance (Id, Employee_Id, Day) values ('T_reports_TR1',?,1), ('T_reports_TR1',?,1), ('T_reports_TR2',?,1)", E1, E2, E1)
        Try
            Using dlg As New Dialogs, f As New HRManagement.frmTrainingCertfication
                f.Show()
                ' Dropping the list down and back raises its drop-down handling before a training
                ' is picked.
                f.cmbID.DroppedDown = True
                f.cmbID.DroppedDown = False
                f.cmbID.SelectedItem = "T_reports_TR1"
                Assert.Equal({E1, E2}, f.cmbUserID.Items.Cast(Of String)().OrderBy(Function(s) s).ToArray())
                f.cmbUserID.SelectedItem = E2
                Dialogs.Pump(100)
                Assert.Empty(dlg.Messages)
                Assert.Equal({"T_reports_TR1"}, Shown(f.CrystalReportViewer1, "Training", "Id"))
                Assert.Equal({"T_reports_TR1", "T_reports_TR1"}, Shown(f.CrystalReportViewer1, "TrainingAttendance", "Id"))
                ' UserC shows only the picked attendee E2, while the training and attendance grids
                ' show TR1's rows.
                Assert.Equal({E2}, Shown(f.CrystalReportViewer1, "UserC", "User_ID"))
            End Using
        Finally
            DeleteRows("TrainingAttendance", "Id")
            DeleteRows("Training", "Id")
            DeleteRows("UserC", "User_ID")
        End Try
    End Sub

    <Fact>
    Public Sub RecommentationGradesPrintsAndSubmits()
        AddEmployees()
        ' E1's rows give Actual 50 + 5.5 = 55.5, Max 60 + 10 = 70 and Min 25 + 2 = 27. E2's row
        ' must be left out of these sums.
        Db.Exec("insert into Appraisal (Employee_Id, Slno, Actual, max, min) values (?,1,50,60,25), (?,2,5.5,10,2), (?,1,50,50,50)", E1, E1, E2)
        ' 55.5 lies in the 50 to 79.99 band, so T_reports_G is expected and the lower band
        ' T_reports_L must not be chosen.
        Db.Exec("insert into Grading values ('T_reports_L', 0, 49.99), ('T_reports_G', 50, 79.99)")
        Db.Exec("insert into Prof values ('T_reports_P')")
        Db.Exec("insert into Department values ('T_reports_D')")
        Try
            HRManagement.Module1.tmpStrID = E1
            Using dlg As New Dialogs, f As New HRManagement.frmRecommentation
                f.Show()
                Assert.Equal({"55.50", "70.00", "27.00"}, {f.txtActual.Text, f.txtMax.Text, f.txtMin.Text})
                Assert.Equal("T_reports_G", f.cmbGrading.Text)
                Assert.Equal("One", f.txtName.Text)

                ' The drop-down is opened and closed before the appraisal is picked, as with the
                ' training combo.
                f.cmbAppraisal.DroppedDown = True
                f.cmbAppraisal.DroppedDown = False
                f.cmbAppraisal.SelectedItem = "T_reports_P"
                ' Print opens a frmPrintRecomment form. After the pump, the latest one is read,
                ' and both of E1's appraisal rows must carry the chosen appraisal and the grade.
                f.btnPrint.PerformClick()
                Dialogs.Pump(200)
                Dim print = Application.OpenForms.OfType(Of HRManagement.frmPrintRecomment)().Last()
                Assert.Equal({"T_reports_P", "T_reports_P"}, Shown(print.CrystalReportViewer1, "Appraisal", "appraisal"))
                Assert.Equal({"T_reports_G", "T_reports_G"}, Shown(print.CrystalReportViewer1, "Appraisal", "action"))
                ' The print form is closed here because the Using block only disposes the
                ' recommendation form.
                print.Close()

                ' Submit is clicked three times: with no department, with a department but no
                ' user, then with user E2. These clicks give the three messages in order.
                f.btnSubmit.PerformClick()
                f.cmbDept.DroppedDown = True
                f.cmbDept.DroppedDown = False
                f.cmbDept.SelectedItem = "T_reports_D"
                f.btnSubmit.PerformClick()
                f.cmbUserid.SelectedItem = E2
                f.btnSubmit.PerformClick()
                Assert.Equal({"Please Select Department", "Please Select User ID", "Successfully Submitted"}, dlg.Messages.ToArray())
                ' A successful submit clears the department choice.
                Assert.Equal(-1, f.cmbDept.SelectedIndex)
            End Using
            ' The check runs after the form is disposed. Exactly one recommendation row must exist
            ' for E1, with the chosen appraisal and E2 as the one it was submitted to.
            Dim sent = Db.Rows("select Appraisal, SubmittedTo from AppraisalRecomment where Employee_Id = ?", E1)
            Assert.Equal(1, sent.Rows.Count)
            Assert.Equal({"T_reports_P", E2}, {sent.Rows(0)(0), sent.Rows(0)(1)})
        Finally
            DeleteRows("AppraisalRecomment", "Employee_Id")
            DeleteRows("Appraisal", "Employee_Id")
            DeleteRows("Grading", "gradingName")
            DeleteRows("Prof", "Profession")
            DeleteRows("Department", "Department")
            DeleteRows("UserC", "User_ID")
        End Try
    End Sub

    ' SalPross1 rows around July 1991: the first of July counts, the first of August does not.
    Private Shared Sub AddSalaries()
        ' E1 has 100 on July 1, 101 on August 1 and 102 late on June 30, while E2 has 200 late on
        ' July 31. The 23:00 times test both month edges by time of day.
        Db.Exec("insert into SalPross1 (Emply_ID, Name, SalaryDate, Telephone, NetPay) values " &
                "(?,'One',?,'10','100'), (?,'One',?,'11','101'), (?,'One',?,'12','102'), (?,'Two',?,'20','200')",
                E1, New Date(1991, 7, 1), E1, New Date(1991, 8, 1), E1, New Date(1991, 6, 30, 23, 0, 0), E2, New Date(1991, 7, 31, 23, 0, 0))
    End Sub

    <Fact>
    Public Sub PaySlipShowsTheEmployeesSalaryOfTheMonth()
        AddEmployees()
        AddSalaries()
        Try
            Using dlg As New Dialogs, f As New HRManagement.PaySlipRe
                f.Show()
                f.cmbEmpID.SelectedItem = E1
                ' Any day of the month selects the whole month, so 20 July stands for July 1991.
                f.dtpMonth.Value = New Date(1991, 7, 20)
                f.btnShow.PerformClick()
                Dim view = OpenedView()
                ' Only E1's July row may show. August's 101, the late June 102 and E2's row must
                ' all stay out.
                Assert.Equal({"100"}, Shown(view.CrystalReportViewer1, "SalPross1", "NetPay"))
                view.Close()
            End Using
        Finally
            DeleteRows("SalPross1", "Emply_ID")
            DeleteRows("UserC", "User_ID")
        End Try
    End Sub

    <Fact>
    Public Sub SalaryReportShowsEveryEmployeeOfTheMonth()
        AddSalaries()
        Try
            Using dlg As New Dialogs, f As New HRManagement.SalaryReport
                f.Show()
                f.dtpMonth.Value = New Date(1991, 7, 20)
                f.btnShow.PerformClick()
                Dim view = OpenedView()
                ' The viewer's report source must be a salre report.
                Assert.IsType(Of HRManagement.salre)(view.CrystalReportViewer1.ReportSource)
                ' Both employees' July rows appear, E1's 100 and E2's 200, and nothing from June
                ' or August.
                Assert.Equal({"100", "200"}, Shown(view.CrystalReportViewer1, "SalPross1", "NetPay"))
                view.Close()
            End Using
        Finally
            DeleteRows("SalPross1", "Emply_ID")
        End Try
    End Sub

    <Fact>
    Public Sub TelephoneReportShowsEachEmployeesDeductionOfTheMonth()
        AddSalaries()
        Try
            Using dlg As New Dialogs, f As New HRManagement.TelphoneReport
                f.Show()
                f.dtpMonth.Value = New Date(1991, 7, 20)
                f.btnShow.PerformClick()
                Dim v = OpenedView().CrystalReportViewer1
                ' Each employee's July row gives its id, name and telephone figure. The 11 and 12
                ' from other months must not show.
                Assert.Equal({E1, E2}, Shown(v, "SalPross1", "Emply_ID"))
                Assert.Equal({"One", "Two"}, Shown(v, "SalPross1", "Name"))
                Assert.Equal({"10", "20"}, Shown(v, "SalPross1", "Telephone"))
                OpenedView().Close()
            End Using
        Finally
            DeleteRows("SalPross1", "Emply_ID")
        End Try
    End Sub

    <Fact>
    Public Sub SalaryAdvanceReportShowsOneEmployeeOrAll()
        AddEmployees()
        ' E1 has advances in July and August, and E2 has one in July.
        Db.Exec("insert into SalAdv (Emply_ID, Name, Sal_Date, Amount) values (?,'One',?,500), (?,'One',?,600), (?,'Two',?,700)",
                E1, New Date(1991, 7, 1), E1, New Date(1991, 8, 1), E2, New Date(1991, 7, 1))
        Try
            Using dlg As New Dialogs, f As New HRManagement.SalAdvRep
                f.Show()
                f.cmbEmpID.SelectedItem = E1
                f.btnShow.PerformClick()
                ' No month is set on this form, and both of E1's advances appear.
                Assert.Equal({"500", "600"}, Shown(OpenedView().CrystalReportViewer1, "SalAdv", "Amount"))
                OpenedView().Close()

                ' Clearing the employee and ticking chkAll asks for every employee's advances.
                f.cmbEmpID.SelectedIndex = -1
                f.chkAll.Checked = True
                f.btnShow.PerformClick()
                Dim all = Shown(OpenedView().CrystalReportViewer1, "SalAdv", "Emply_ID")
                ' Other rows may exist, so only the T_reports rows are compared, in the order the
                ' report lists them.
                Assert.Equal({E1, E1, E2}, all.Where(Function(s) s.StartsWith("T_reports")).ToArray())
                OpenedView().Close()
            End Using
        Finally
            DeleteRows("SalAdv", "Emply_ID")
            DeleteRows("UserC", "User_ID")
        End Try
    End Sub

    <Fact>
    Public Sub EmployeeHistoryShowsTheEmployeesRecordRevisionsAndMemos()
        AddEmployees()
        ' Each employee has one revision and one memo, so the report must show only E1's.
        Db.Exec("insert into SalaryMaster (UserID, Revision) values (?,'T_reports_R1'), (?,'T_reports_R2')", E1, E2)
        Db.Exec("insert into Memo (User_ID, Type) values (?,'warning'), (?,'praise')", E1, E2)
        Try
            Using dlg As New Dialogs, f As New HRManagement.UserReport
                f.Show()
                f.cmbEmpID.SelectedItem = E1
                f.btnShow.PerformClick()
                Dim v = OpenedView().CrystalReportViewer1
                Assert.Equal({E1}, Shown(v, "UserC", "User_ID"))
                Assert.Equal({"T_reports_R1"}, Shown(v, "SalaryMaster", "Revision"))
                Assert.Equal({"warning"}, Shown(v, "Memo", "Type"))
                OpenedView().Close()
            End Using
        Finally
            DeleteRows("SalaryMaster", "UserID")
            DeleteRows("Memo", "User_ID")
            DeleteRows("UserC", "User_ID")
        End Try
    End Sub

    <Fact>
    Public Sub EmptyEmployeeIsRefused()
        ' Open viewers are counted before the clicks. The same count afterwards shows that no
        ' refused Show opened a viewer.
        Dim views = Application.OpenForms.OfType(Of HRManagement.ReportView)().Count()
        Using dlg As New Dialogs, f1 As New HRManagement.PaySlipRe, f2 As New HRManagement.SalAdvRep, f3 As New HRManagement.UserReport
            f1.Show()
            f1.btnShow.PerformClick()
            f2.Show()
            f2.btnShow.PerformClick()
            f3.Show()
            f3.btnShow.PerformClick()
            ' Each of the three forms, clicked with no employee, gives the same message once.
            Assert.Equal(Enumerable.Repeat("Please Select Employee ID", 3), dlg.Messages)
        End Using
        Assert.Equal(views, Application.OpenForms.OfType(Of HRManagement.ReportView)().Count())
    End Sub

End Class
