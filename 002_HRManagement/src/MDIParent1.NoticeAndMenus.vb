Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the same update as Button1_Click but leaves Timer5 and Panel1 as they are. Keep the two
    ''' SQL strings identical if either changes.
    ''' </summary>
    Protected Sub textClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The Try wraps object creation as well as the update, so a failure in the Class1
        ' constructor reaches the same error dialog as a failed statement.
        Try
            ' A fresh ClassLibrary1.Class1 is created on each call and goes out of scope at End
            ' Sub, so nothing from it is kept on this form between clicks. The rows chosen depend
            ' on whatever tempvalue holds at the moment the handler runs, not when the form
            ' opened.
            Dim obj As New ClassLibrary1.Class1
            ' Doubling each single quote stops a quote inside the id from ending the SQL literal
            ' early, so AB'12 is sent as 'AB''12'. The WHERE clause matches on employee only, so
            ' every TrainingDetails row for that employee becomes Confirmed, not just one
            ' training.
            obj.updateData("update TrainingDetails set Status = 'Confirmed' where Employee_Id = '" & Replace(tempvalue, "'", "''") & "'")

        Catch ex As Exception
            ' A failed update ends here as a dialog and is not rethrown. The caller cannot tell it
            ' failed.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub 'textClick

    ''' <summary>
    ''' Timer3's Tick handler has an empty body, so while Timer3 runs, its ticks change nothing.
    ''' Code placed here would run on every interval with no further wiring, because the Handles
    ''' clause already connects it.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

    End Sub


    ''' <summary>
    ''' This method has no Handles clause, so it runs only if other code attaches it with AddHandler
    ''' or calls it directly. The same is true of every handler from here down to
    ''' SalaryMasterToolStripMenuItem_Click, and of textClick. Clicking a menu item does not reach
    ''' these methods by itself.
    ''' </summary>
    Private Sub StatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A new instance is built on every click, so clicking again opens another copy instead of
        ' bringing the first one forward.
        Dim obj As New Reqstatus
        ' Passes the id as it stands at this moment. If tempvalue is reassigned later, this child
        ' keeps the old reference.
        obj.form1TextBoxValue = tempvalue
        ' Must be set before Show so the form opens inside this window. Assigning MdiParent throws
        ' ArgumentException if this form is not an MDI container.
        obj.MdiParent = Me
        ' Show is modeless: it returns at once, and this handler finishes while the Reqstatus
        ' window stays open. No field keeps a reference to it, so afterwards this form reaches it
        ' only through its MdiChildren collection.
        obj.Show()
    End Sub
    ''' <summary>
    ''' The body is empty and there is no Handles clause. ToolStripMenuItem2's Click event is
    ''' handled by ToolStripMenuItem2_Click_1 instead. If a Handles clause for the same event were
    ''' added here as well, both methods would run on one click.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub JobPromotionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only this handler and StatusToolStripMenuItem_Click hand tempvalue to the child they
        ' open. Every other opener in this file passes nothing and gives the child only its MDI
        ' parent.
        Dim obj As New Job_Promotion
        ' Same hand-off as in StatusToolStripMenuItem_Click: the child gets the id current at open
        ' time.
        obj.form1TextBoxValue = tempvalue
        obj.MdiParent = Me
        obj.Show()
    End Sub
    ''' <summary>
    ''' Cost is opened with no employee id. Like every opener below, the local obj is the only
    ''' reference this method holds, and the sequence is fixed: construct, set MdiParent, then Show.
    ''' </summary>
    Private Sub CostAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New Cost
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' Opens indestatement as a child window. The similarly named
    ''' IndeminityAnalysisToolStripMenuItem1_Click shows the trial message instead, so the two menu
    ''' items act differently.
    ''' </summary>
    Private Sub IndeminityAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New indestatement
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub BranchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Branch1 is also opened by ToolStripMenuItem6_Click, so a change to how it is opened
        ' belongs in both places.
        Dim obj As New Branch1
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' Denominations gets no input from this form. Clicking twice gives two independent
    ''' Denominations windows, and each closes on its own.
    ''' </summary>
    Private Sub DenominationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New Denominations
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' Company_Name is a separate type from frmCompany, which CoToolStripMenuItem_Click opens.
    ''' Changing one form does not change what the other menu item shows.
    ''' </summary>
    Private Sub CompanyDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New Company_Name
        obj.MdiParent = Me
        obj.Show()
    End Sub


    ''' <summary>
    ''' The _1 suffix is only part of the method name. With no Handles clause, the name alone does
    ''' not tie this method to any menu item.
    ''' </summary>
    Private Sub DutyResumeToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New DutyRes
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub AttendanceSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Attendance_Setting is also opened by ToolStripMenuItem9_Click.
        Dim obj As New Attendance_Setting
        obj.MdiParent = Me
        obj.Show()
    End Sub


    Private Sub SalaryBatchProcessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Salary_Processing is also opened by SalaryBatchProcessingToolStripMenuItem_Click.
        Dim obj As New Salary_Processing
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' SalaryMaster opens here as a real child window, while
    ''' SalaryMasterIncrementsToolStripMenuItem_Click only shows the trial message.
    ''' </summary>
    Private Sub SalaryMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim obj As New SalaryMaster
        obj.MdiParent = Me
        obj.Show()
    End Sub


    ''' <summary>
    ''' From this handler on, every method carries a Handles clause naming its control's event, so
    ''' each runs on that event as soon as the form exists, without AddHandler. Renaming the
    ''' control's field means renaming it in the Handles clause too, or the project will not
    ''' compile.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dim obj As New User
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub UserToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserToolStripMenuItem1.Click
        ' Trial stub that opens no window. Every stub repeats this text, caption and icon, so a
        ' wording change must be made in each one.
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Document is opened with no arguments, and this handler gives it no employee id.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Dim obj As New Document
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' This handler, and the one opening Permission below, pass the new form nothing from
    ''' tempvalue. Each gets only its MDI parent.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Dim obj As New UserAdmin
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub PermissionSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PermissionSettingsToolStripMenuItem.Click
        Dim obj As New Permission
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' CRAETEPASS is used under that exact type name, so a rename of that form must be matched
    ''' here.
    ''' </summary>
    Private Sub CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CToolStripMenuItem.Click
        Dim obj As New CRAETEPASS
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' Department1 and Profession1 (next handler) follow the same construct, parent, show sequence
    ''' with nothing passed in.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim obj As New Department1
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dim obj As New Profession1
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' Bank1 opens as a plain MDI child, with no id passed.
    ''' </summary>
    Private Sub BankToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankToolStripMenuItem.Click
        Dim obj As New Bank1
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub QualificatonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QualificatonToolStripMenuItem.Click
        Dim obj As New Qualification
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' Each click builds a separate Branch1, so one instance opened from this item and one from
    ''' BranchToolStripMenuItem can be open at the same time.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        Dim obj As New Branch1
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub LogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogToolStripMenuItem.Click
        ' Shuts the application down and starts a fresh instance, so logging out goes back through
        ' startup and closes every open child window. If any form cancels its FormClosing, the
        ' restart does not happen.
        Application.Restart()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' Closes all forms and ends the message loop. A FormClosing handler that cancels keeps its
        ' form open.
        Application.Exit()
    End Sub

    Private Sub CoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoToolStripMenuItem.Click
        Dim obj As New frmCompany
        obj.MdiParent = Me
        obj.Show()
    End Sub
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ' Same form as AttendanceSettingsToolStripMenuItem_Click. Each click creates another
        ' instance.
        Dim obj As New Attendance_Setting
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' MessageBox.Show is modal: this handler does not return until the user presses OK, and the
    ''' DialogResult is discarded. No owner window is passed, so the box is owned by the currently
    ''' active window.
    ''' </summary>
    Private Sub LeaveRequestToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaveRequestToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' LeaveProcess and LeaveRequest behave identically here. Neither reads tempvalue nor opens a
    ''' form.
    ''' </summary>
    Private Sub LeaveProcessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaveProcessToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub DocumentRequestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentRequestToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub DocumentProcessToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentProcessToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Unlike StatusToolStripMenuItem_Click, which opens Reqstatus, this item only shows the trial
    ''' message.
    ''' </summary>
    Private Sub RequestStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RequestStatusToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub JobApplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JobApplicationToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub SalaryMasterIncrementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalaryMasterIncrementsToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' SalaryProcessing here and Salary_Processing, opened by the two batch handlers, are different
    ''' types whose names differ only by an underscore. Editing one form does not change the other.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Dim obj As New SalaryProcessing
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub SalaryBatchProcessingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalaryBatchProcessingToolStripMenuItem.Click
        ' Same form as SalaryBatchProcessToolStripMenuItem_Click.
        Dim obj As New Salary_Processing
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' PaySlipRe opens as a child with no employee id passed in.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Dim obj As New PaySlipRe
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem10 and ToolStripMenuItem13 above it both end in the trial message. Numbered
    ''' items are hard to tell apart by name, so check the menu caption before changing one.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub JobCostingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JobCostingToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub PostVacancyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostVacancyToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' BankTransferLetterToolStripMenuItem1_Click further down shows the same message, so both bank
    ''' transfer letter items respond alike.
    ''' </summary>
    Private Sub BankTransferLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankTransferLetterToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub NotifyVacancyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyVacancyToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ApplicantEvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplicantEvaluationToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' LeaveReturn here and ReturnFromLeaveToolStripMenuItem_Click below show the same message.
    ''' Making one of them open a form leaves the other unchanged.
    ''' </summary>
    Private Sub LeaveReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaveReturnToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ToolStripMenuItem1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The TelephoneDeduction item shows the trial message, while ToolStripMenuItem24_Click opens
    ''' TelphoneReport as a real window.
    ''' </summary>
    Private Sub TelephoneDeductionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelephoneDeductionToolStripMenuItem1.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The EmployeeHistory menu item opens the UserReport type, not a form named after the item.
    ''' </summary>
    Private Sub EmployeeHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeHistoryToolStripMenuItem.Click
        Dim obj As New UserReport
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' SalAdvRep and SalaryReport (next handler) open as MDI children, with no values passed from
    ''' this form.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Dim obj As New SalAdvRep
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Dim obj As New SalaryReport
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        ' TelphoneReport is the type's name as spelled, so a rename of that form must be matched
        ' here.
        Dim obj As New TelphoneReport
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub IndeminityAnalysisToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndeminityAnalysisToolStripMenuItem1.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub MemosToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemosToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' frmJobName opens with nothing passed in and is not tracked after Show.
    ''' </summary>
    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Dim obj As New frmJobName
        obj.MdiParent = Me
        obj.Show()
    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' PerformanceReportingToolStripMenuItem1_Click below shows the same message, so both items of
    ''' that name respond alike.
    ''' </summary>
    Private Sub PerformanceReportingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformanceReportingToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub EmployeeJobEvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeJobEvaluationToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The appraisal handlers here, and AppraisalRecommendations below, all show the trial message.
    ''' None of them writes to the database.
    ''' </summary>
    Private Sub AddEditAppraisalTagToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEditAppraisalTagToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub AddGradingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddGradingToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub SetPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetPToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub PerformanceReportingToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformanceReportingToolStripMenuItem1.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub AppraisalRecommendationsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppraisalRecommendationsToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' frmExpence is the only expense form this file opens. ExpensesRecoveryToolStripMenuItem_Click
    ''' further down shows the trial message instead.
    ''' </summary>
    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Dim obj As New frmExpence
        obj.MdiParent = Me
        obj.Show()
    End Sub


    ''' <summary>
    ''' Unlike Button1_Click and textClick, which write TrainingDetails, the training menu items
    ''' from here to TrainingEvaluation only show the trial message.
    ''' </summary>
    Private Sub AddTrainingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTrainingToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ScheduleTrainingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScheduleTrainingToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub TrainingAttendanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingAttendanceToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub TrainingEvaluationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingEvaluationToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Timer5's Tick handler is empty, so its ticks change nothing. Nothing in this file enables
    ''' Timer5; Button1_Click only ever sets Enabled to False.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick

    End Sub

    ''' <summary>
    ''' Confirms training for the employee in tempvalue, then moves the panel.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The Try covers the timer change, the object creation, the update and the panel move. A
        ' failure at any step goes to the same dialog and skips every later step.
        Try
            ' Stopped before the update runs, so Timer5 stays stopped even when the update throws.
            Timer5.Enabled = False
            ' This object is created after Timer5 is off and before the update. As in textClick,
            ' no instance outlives the call.
            Dim obj As New ClassLibrary1.Class1
            ' Same statement as in textClick, including the quote doubling. Both must match.
            obj.updateData("update TrainingDetails set Status = 'Confirmed' where Employee_Id = '" & Replace(tempvalue, "'", "''") & "'")
            ' Runs only if the update succeeded, so on failure the panel stays where it was. X
            ' puts the panel's left edge 211 px inside the form's outer right edge: with Width
            ' 1024, X is 813. Y grows by 170 on every successful click, so repeated clicks push
            ' the panel further down, e.g. 40, then 210, then 380.
            Panel1.Location = New System.Drawing.Point(Me.Width - (211), Panel1.Location.Y + 170)
        Catch ex As Exception
            ' Shows the exception message instead of rethrowing. Timer5 has already been disabled
            ' by this point.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' LeaveSettlement only shows the trial message. Nothing in this file writes leave data.
    ''' </summary>
    Private Sub LeaveSettlementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeaveSettlementToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub BankTransferLetterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BankTransferLetterToolStripMenuItem1.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub EmployeePlanningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeePlanningToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' PolicyManual here and UpdatePolicyManual below both show the trial message.
    ''' </summary>
    Private Sub PolicyManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PolicyManualToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ReturnFromLeaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnFromLeaveToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' TrainingRequest here and RequestForTraining below show the same message.
    ''' </summary>
    Private Sub TrainingRequestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingRequestToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub SalaryCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalaryCertificateToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub RequestForTrainingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RequestForTrainingToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub CompanyCalendarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompanyCalendarToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' ListAnIssueFault and FaultIssueManagement further down both show the trial message.
    ''' </summary>
    Private Sub ListAnIssueFaultToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListAnIssueFaultToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub RequestTicketToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RequestTicketToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ScheduleManpowerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScheduleManpowerToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub SearchApplicantDatabaseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchApplicantDatabaseToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ScheduleInterviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScheduleInterviewToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' AppointmentLetter and AppoinToolStripMenuItem below both show the trial message. The shorter
    ''' name is used as it stands.
    ''' </summary>
    Private Sub AppointmentLetterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppointmentLetterToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub SuspensionReAppointmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuspensionReAppointmentToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub EmployeeTransfersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeTransfersToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub LetterTemplatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LetterTemplatesToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub AppoinToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppoinToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub UpdatePolicyManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatePolicyManualToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub FaultIssueManagementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaultIssueManagementToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExpensesRecoveryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpensesRecoveryToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' This is the last of the trial-message handlers. Each copy is a separate string literal, so a
    ''' text search for the message finds every one.
    ''' </summary>
    Private Sub BudgetingAndForecastingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BudgetingAndForecastingToolStripMenuItem.Click
        MessageBox.Show("This feature is available only in full version", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' BirthdayList is wired by Handles, but its body is empty. A click shows neither a window nor
    ''' the trial message.
    ''' </summary>
    Private Sub BirthdayListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BirthdayListToolStripMenuItem.Click

    End Sub
End Class
