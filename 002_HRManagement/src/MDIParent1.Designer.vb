Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents ID As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents MastersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QualificatonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PermissionSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelfServiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeaveRequestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeaveProcessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DocumentRequestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentProcessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RequestStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents JobApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyVacancyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EmployeePlanningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerformanceReportingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PolicyManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.MastersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.BankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QualificatonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.LogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.PermissionSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.CoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelfServiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeaveRequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeaveProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.DocumentRequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DocumentProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.RequestStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.JobApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotifyVacancyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.EmployeePlanningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PerformanceReportingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PolicyManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ReturnFromLeaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainingRequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalaryCertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RequestForTrainingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompanyCalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ListAnIssueFaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RequestTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HRManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ScheduleManpowerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SalaryMasterIncrementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator
        Me.PostVacancyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchApplicantDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ApplicantEvaluationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScheduleInterviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AppointmentLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuspensionReAppointmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeeTransfersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LetterTemplatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AppoinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator
        Me.UpdatePolicyManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeaveReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.FaultIssueManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripSeparator
        Me.MemosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeeHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BirthdayListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.DocsExpiredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.BankTransferLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.PayrollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.SalaryBatchProcessingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.BankTransferLetterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExpensesRecoveryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LeaveSettlementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.TelephoneDeductionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ApprisalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeeJobEvaluationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AppraisalRecommendationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.PerformanceReportingToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripSeparator
        Me.AddEditAppraisalTagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddGradingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripSeparator
        Me.SetPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddTrainingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ScheduleTrainingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.TrainingAttendanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainingEvaluationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CostingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JobCostingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BudgetingAndForecastingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripSeparator
        Me.IndeminityAnalysisToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.ID = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.MenuStrip2.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MastersToolStripMenuItem, Me.AdminToolStripMenuItem, Me.SearchToolStripMenuItem, Me.SelfServiceToolStripMenuItem, Me.HRManagementToolStripMenuItem, Me.ToolStripMenuItem14, Me.PayrollToolStripMenuItem, Me.ApprisalToolStripMenuItem, Me.TrainingToolStripMenuItem, Me.CostingToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip2.TabIndex = 4
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'MastersToolStripMenuItem
        '
        Me.MastersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.BankToolStripMenuItem, Me.QualificatonToolStripMenuItem, Me.ToolStripMenuItem6, Me.ToolStripSeparator18, Me.ToolStripMenuItem28, Me.ToolStripSeparator1, Me.LogToolStripMenuItem, Me.ToolStripMenuItem7})
        Me.MastersToolStripMenuItem.Name = "MastersToolStripMenuItem"
        Me.MastersToolStripMenuItem.Text = "Masters"
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "User Creation"
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "Document"
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "Department"
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "Profession"
        Me.BankToolStripMenuItem.Name = "BankToolStripMenuItem"
        Me.BankToolStripMenuItem.Text = "Bank"
        Me.QualificatonToolStripMenuItem.Name = "QualificatonToolStripMenuItem"
        Me.QualificatonToolStripMenuItem.Text = "Qualification"
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "Branch"
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Text = "Job Names"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.LogToolStripMenuItem.Name = "LogToolStripMenuItem"
        Me.LogToolStripMenuItem.Text = "Log Off"
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Text = "Exit"
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.PermissionSettingsToolStripMenuItem, Me.ToolStripSeparator2, Me.CToolStripMenuItem, Me.ToolStripSeparator3, Me.CoToolStripMenuItem, Me.ToolStripMenuItem9})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        Me.AdminToolStripMenuItem.Text = "Admin"
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "User Authentication"
        Me.PermissionSettingsToolStripMenuItem.Name = "PermissionSettingsToolStripMenuItem"
        Me.PermissionSettingsToolStripMenuItem.Text = "Permission Settings"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        Me.CToolStripMenuItem.Text = "Change Password"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.CoToolStripMenuItem.Name = "CoToolStripMenuItem"
        Me.CoToolStripMenuItem.Text = "Company"
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "Attendance Settings"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserToolStripMenuItem1})
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Text = "Search"
        Me.UserToolStripMenuItem1.Name = "UserToolStripMenuItem1"
        Me.UserToolStripMenuItem1.Text = "User"
        '
        'SelfServiceToolStripMenuItem
        '
        Me.SelfServiceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeaveRequestToolStripMenuItem, Me.LeaveProcessToolStripMenuItem, Me.ToolStripSeparator4, Me.DocumentRequestToolStripMenuItem, Me.DocumentProcessToolStripMenuItem, Me.ToolStripSeparator5, Me.RequestStatusToolStripMenuItem, Me.ToolStripSeparator6, Me.JobApplicationToolStripMenuItem, Me.NotifyVacancyToolStripMenuItem, Me.ToolStripSeparator7, Me.EmployeePlanningToolStripMenuItem, Me.PerformanceReportingToolStripMenuItem, Me.PolicyManualToolStripMenuItem, Me.ToolStripSeparator8, Me.ReturnFromLeaveToolStripMenuItem, Me.TrainingRequestToolStripMenuItem, Me.SalaryCertificateToolStripMenuItem, Me.RequestForTrainingToolStripMenuItem, Me.CompanyCalendarToolStripMenuItem, Me.ListAnIssueFaultToolStripMenuItem, Me.RequestTicketToolStripMenuItem})
        Me.SelfServiceToolStripMenuItem.Name = "SelfServiceToolStripMenuItem"
        Me.SelfServiceToolStripMenuItem.Text = "Self Service"
        Me.LeaveRequestToolStripMenuItem.Name = "LeaveRequestToolStripMenuItem"
        Me.LeaveRequestToolStripMenuItem.Text = "Leave Request"
        Me.LeaveProcessToolStripMenuItem.Name = "LeaveProcessToolStripMenuItem"
        Me.LeaveProcessToolStripMenuItem.Text = "Leave Process"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.DocumentRequestToolStripMenuItem.Name = "DocumentRequestToolStripMenuItem"
        Me.DocumentRequestToolStripMenuItem.Text = "Document Request"
        Me.DocumentProcessToolStripMenuItem.Name = "DocumentProcessToolStripMenuItem"
        Me.DocumentProcessToolStripMenuItem.Text = "Document Process"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.RequestStatusToolStripMenuItem.Name = "RequestStatusToolStripMenuItem"
        Me.RequestStatusToolStripMenuItem.Text = "Request Status"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.JobApplicationToolStripMenuItem.Name = "JobApplicationToolStripMenuItem"
        Me.JobApplicationToolStripMenuItem.Text = "Job Application"
        Me.NotifyVacancyToolStripMenuItem.Name = "NotifyVacancyToolStripMenuItem"
        Me.NotifyVacancyToolStripMenuItem.Text = "Notify Vacancy"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.EmployeePlanningToolStripMenuItem.Name = "EmployeePlanningToolStripMenuItem"
        Me.EmployeePlanningToolStripMenuItem.Text = "Employee Planning"
        Me.PerformanceReportingToolStripMenuItem.Name = "PerformanceReportingToolStripMenuItem"
        Me.PerformanceReportingToolStripMenuItem.Text = "Performance Reporting"
        Me.PolicyManualToolStripMenuItem.Name = "PolicyManualToolStripMenuItem"
        Me.PolicyManualToolStripMenuItem.Text = "Policy Manual"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ReturnFromLeaveToolStripMenuItem.Name = "ReturnFromLeaveToolStripMenuItem"
        Me.ReturnFromLeaveToolStripMenuItem.Text = "Return From Leave"
        Me.TrainingRequestToolStripMenuItem.Name = "TrainingRequestToolStripMenuItem"
        Me.TrainingRequestToolStripMenuItem.Text = "Training Request"
        Me.SalaryCertificateToolStripMenuItem.Name = "SalaryCertificateToolStripMenuItem"
        Me.SalaryCertificateToolStripMenuItem.Text = "Salary Certificate"
        Me.RequestForTrainingToolStripMenuItem.Name = "RequestForTrainingToolStripMenuItem"
        Me.RequestForTrainingToolStripMenuItem.Text = "Request For Training"
        Me.CompanyCalendarToolStripMenuItem.Name = "CompanyCalendarToolStripMenuItem"
        Me.CompanyCalendarToolStripMenuItem.Text = "Company Calendar"
        Me.ListAnIssueFaultToolStripMenuItem.Name = "ListAnIssueFaultToolStripMenuItem"
        Me.ListAnIssueFaultToolStripMenuItem.Text = "List an Issue / Fault"
        Me.RequestTicketToolStripMenuItem.Name = "RequestTicketToolStripMenuItem"
        Me.RequestTicketToolStripMenuItem.Text = "Request Ticket"
        '
        'HRManagementToolStripMenuItem
        '
        Me.HRManagementToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OToolStripMenuItem, Me.ToolStripMenuItem10, Me.ToolStripSeparator9, Me.ScheduleManpowerToolStripMenuItem, Me.SalaryMasterIncrementsToolStripMenuItem, Me.ToolStripMenuItem11, Me.PostVacancyToolStripMenuItem, Me.SearchApplicantDatabaseToolStripMenuItem, Me.ApplicantEvaluationToolStripMenuItem, Me.ScheduleInterviewToolStripMenuItem, Me.AppointmentLetterToolStripMenuItem, Me.SuspensionReAppointmentToolStripMenuItem, Me.EmployeeTransfersToolStripMenuItem, Me.LetterTemplatesToolStripMenuItem, Me.AppoinToolStripMenuItem, Me.ToolStripMenuItem12, Me.UpdatePolicyManualToolStripMenuItem, Me.LeaveReturnToolStripMenuItem, Me.ToolStripMenuItem13, Me.FaultIssueManagementToolStripMenuItem, Me.ToolStripMenuItem26, Me.MemosToolStripMenuItem, Me.ToolStripSeparator17, Me.ToolStripMenuItem27})
        Me.HRManagementToolStripMenuItem.Name = "HRManagementToolStripMenuItem"
        Me.HRManagementToolStripMenuItem.Text = "HR Management"
        Me.OToolStripMenuItem.Name = "OToolStripMenuItem"
        Me.OToolStripMenuItem.Text = "Organization Chart"
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Text = "Ticket Processing"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ScheduleManpowerToolStripMenuItem.Name = "ScheduleManpowerToolStripMenuItem"
        Me.ScheduleManpowerToolStripMenuItem.Text = "Schedule Manpower"
        Me.SalaryMasterIncrementsToolStripMenuItem.Name = "SalaryMasterIncrementsToolStripMenuItem"
        Me.SalaryMasterIncrementsToolStripMenuItem.Text = "Salary Master / Increments"
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.PostVacancyToolStripMenuItem.Name = "PostVacancyToolStripMenuItem"
        Me.PostVacancyToolStripMenuItem.Text = "Post Vacancy"
        Me.SearchApplicantDatabaseToolStripMenuItem.Name = "SearchApplicantDatabaseToolStripMenuItem"
        Me.SearchApplicantDatabaseToolStripMenuItem.Text = "Search Applicant Database"
        Me.ApplicantEvaluationToolStripMenuItem.Name = "ApplicantEvaluationToolStripMenuItem"
        Me.ApplicantEvaluationToolStripMenuItem.Text = "Applicant Evaluation"
        Me.ScheduleInterviewToolStripMenuItem.Name = "ScheduleInterviewToolStripMenuItem"
        Me.ScheduleInterviewToolStripMenuItem.Text = "Schedule Interview"
        Me.AppointmentLetterToolStripMenuItem.Name = "AppointmentLetterToolStripMenuItem"
        Me.AppointmentLetterToolStripMenuItem.Text = "Appointment Letter"
        Me.SuspensionReAppointmentToolStripMenuItem.Name = "SuspensionReAppointmentToolStripMenuItem"
        Me.SuspensionReAppointmentToolStripMenuItem.Text = "Suspension / Re-Appointment"
        Me.EmployeeTransfersToolStripMenuItem.Name = "EmployeeTransfersToolStripMenuItem"
        Me.EmployeeTransfersToolStripMenuItem.Text = "Employee Transfers"
        Me.LetterTemplatesToolStripMenuItem.Name = "LetterTemplatesToolStripMenuItem"
        Me.LetterTemplatesToolStripMenuItem.Text = "Letter Templates"
        Me.AppoinToolStripMenuItem.Name = "AppoinToolStripMenuItem"
        Me.AppoinToolStripMenuItem.Text = "Appointment Confirmation"
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.UpdatePolicyManualToolStripMenuItem.Name = "UpdatePolicyManualToolStripMenuItem"
        Me.UpdatePolicyManualToolStripMenuItem.Text = "Update Policy Manual"
        Me.LeaveReturnToolStripMenuItem.Name = "LeaveReturnToolStripMenuItem"
        Me.LeaveReturnToolStripMenuItem.Text = "Leave Return"
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Text = "Update Company Calendar"
        Me.FaultIssueManagementToolStripMenuItem.Name = "FaultIssueManagementToolStripMenuItem"
        Me.FaultIssueManagementToolStripMenuItem.Text = "Fault / Issue Management"
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.MemosToolStripMenuItem.Name = "MemosToolStripMenuItem"
        Me.MemosToolStripMenuItem.Text = "Memos"
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Text = "Approval Process"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployeeHistoryToolStripMenuItem, Me.BirthdayListToolStripMenuItem, Me.ToolStripSeparator10, Me.DocsExpiredToolStripMenuItem, Me.ToolStripSeparator11, Me.BankTransferLetterToolStripMenuItem, Me.ToolStripSeparator16, Me.ToolStripMenuItem21, Me.ToolStripMenuItem20, Me.ToolStripMenuItem22, Me.ToolStripSeparator15, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24})
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Text = "Reports"
        Me.EmployeeHistoryToolStripMenuItem.Name = "EmployeeHistoryToolStripMenuItem"
        Me.EmployeeHistoryToolStripMenuItem.Text = "Employee History"
        Me.BirthdayListToolStripMenuItem.Name = "BirthdayListToolStripMenuItem"
        Me.BirthdayListToolStripMenuItem.Text = "Birthday List"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.DocsExpiredToolStripMenuItem.Name = "DocsExpiredToolStripMenuItem"
        Me.DocsExpiredToolStripMenuItem.Text = "Docs Expired"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.BankTransferLetterToolStripMenuItem.Name = "BankTransferLetterToolStripMenuItem"
        Me.BankTransferLetterToolStripMenuItem.Text = "Bank Transfer Letter"
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Text = "Salary Advance Report"
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Text = "Salary Report"
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Text = "Loan Report"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Text = "Bank Transaction"
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Text = "Telephone Deduction Report"
        '
        'PayrollToolStripMenuItem
        '
        Me.PayrollToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15, Me.SalaryBatchProcessingToolStripMenuItem, Me.ToolStripMenuItem16, Me.ToolStripSeparator12, Me.BankTransferLetterToolStripMenuItem1, Me.ExpensesRecoveryToolStripMenuItem, Me.LeaveSettlementToolStripMenuItem, Me.ToolStripMenuItem19, Me.ToolStripMenuItem17, Me.ToolStripMenuItem1, Me.ToolStripSeparator14, Me.ToolStripMenuItem18, Me.TelephoneDeductionToolStripMenuItem1})
        Me.PayrollToolStripMenuItem.Name = "PayrollToolStripMenuItem"
        Me.PayrollToolStripMenuItem.Text = "Payroll"
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Text = "Salary Slip"
        Me.SalaryBatchProcessingToolStripMenuItem.Name = "SalaryBatchProcessingToolStripMenuItem"
        Me.SalaryBatchProcessingToolStripMenuItem.Text = "Salary Batch Processing"
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Text = "Salary Search"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.BankTransferLetterToolStripMenuItem1.Name = "BankTransferLetterToolStripMenuItem1"
        Me.BankTransferLetterToolStripMenuItem1.Text = "Bank Transfer Letter"
        Me.ExpensesRecoveryToolStripMenuItem.Name = "ExpensesRecoveryToolStripMenuItem"
        Me.ExpensesRecoveryToolStripMenuItem.Text = "Expenses Recovery"
        Me.LeaveSettlementToolStripMenuItem.Name = "LeaveSettlementToolStripMenuItem"
        Me.LeaveSettlementToolStripMenuItem.Text = "Leave Settlement"
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Text = "Salary Advance"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "Loan Application"
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Text = "Time Sheet"
        Me.TelephoneDeductionToolStripMenuItem1.Name = "TelephoneDeductionToolStripMenuItem1"
        Me.TelephoneDeductionToolStripMenuItem1.Text = "Telephone Deduction"
        '
        'ApprisalToolStripMenuItem
        '
        Me.ApprisalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployeeJobEvaluationToolStripMenuItem, Me.AppraisalRecommendationsToolStripMenuItem, Me.ToolStripSeparator19, Me.PerformanceReportingToolStripMenuItem1, Me.ToolStripMenuItem29, Me.AddEditAppraisalTagToolStripMenuItem, Me.AddGradingToolStripMenuItem, Me.ToolStripMenuItem30, Me.SetPToolStripMenuItem})
        Me.ApprisalToolStripMenuItem.Name = "ApprisalToolStripMenuItem"
        Me.ApprisalToolStripMenuItem.Text = "Appraisal"
        Me.EmployeeJobEvaluationToolStripMenuItem.Name = "EmployeeJobEvaluationToolStripMenuItem"
        Me.EmployeeJobEvaluationToolStripMenuItem.Text = "Employee Job Evaluation"
        Me.AppraisalRecommendationsToolStripMenuItem.Name = "AppraisalRecommendationsToolStripMenuItem"
        Me.AppraisalRecommendationsToolStripMenuItem.Text = "Appraisal Recommendations"
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.PerformanceReportingToolStripMenuItem1.Name = "PerformanceReportingToolStripMenuItem1"
        Me.PerformanceReportingToolStripMenuItem1.Text = "Performance Reporting"
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.AddEditAppraisalTagToolStripMenuItem.Name = "AddEditAppraisalTagToolStripMenuItem"
        Me.AddEditAppraisalTagToolStripMenuItem.Text = "Add / Edit Appraisal Tag"
        Me.AddGradingToolStripMenuItem.Name = "AddGradingToolStripMenuItem"
        Me.AddGradingToolStripMenuItem.Text = "Add Grading"
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.SetPToolStripMenuItem.Name = "SetPToolStripMenuItem"
        Me.SetPToolStripMenuItem.Text = "Set Period"
        '
        'TrainingToolStripMenuItem
        '
        Me.TrainingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTrainingToolStripMenuItem, Me.ScheduleTrainingToolStripMenuItem, Me.ToolStripMenuItem32, Me.ToolStripSeparator13, Me.TrainingAttendanceToolStripMenuItem, Me.TrainingEvaluationToolStripMenuItem})
        Me.TrainingToolStripMenuItem.Name = "TrainingToolStripMenuItem"
        Me.TrainingToolStripMenuItem.Text = "Training"
        Me.AddTrainingToolStripMenuItem.Name = "AddTrainingToolStripMenuItem"
        Me.AddTrainingToolStripMenuItem.Text = "Add Training"
        Me.ScheduleTrainingToolStripMenuItem.Name = "ScheduleTrainingToolStripMenuItem"
        Me.ScheduleTrainingToolStripMenuItem.Text = "Schedule Training"
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Text = "Re-Schedule Training"
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.TrainingAttendanceToolStripMenuItem.Name = "TrainingAttendanceToolStripMenuItem"
        Me.TrainingAttendanceToolStripMenuItem.Text = "Training Attendance"
        Me.TrainingEvaluationToolStripMenuItem.Name = "TrainingEvaluationToolStripMenuItem"
        Me.TrainingEvaluationToolStripMenuItem.Text = "Training Evaluation"
        '
        'CostingToolStripMenuItem
        '
        Me.CostingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JobCostingToolStripMenuItem, Me.BudgetingAndForecastingToolStripMenuItem, Me.ToolStripMenuItem25, Me.IndeminityAnalysisToolStripMenuItem1, Me.ToolStripSeparator20, Me.ToolStripMenuItem31})
        Me.CostingToolStripMenuItem.Name = "CostingToolStripMenuItem"
        Me.CostingToolStripMenuItem.Text = "Costing"
        Me.JobCostingToolStripMenuItem.Name = "JobCostingToolStripMenuItem"
        Me.JobCostingToolStripMenuItem.Text = "Job Costing"
        Me.BudgetingAndForecastingToolStripMenuItem.Name = "BudgetingAndForecastingToolStripMenuItem"
        Me.BudgetingAndForecastingToolStripMenuItem.Text = "Budgeting and Forecasting"
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.IndeminityAnalysisToolStripMenuItem1.Name = "IndeminityAnalysisToolStripMenuItem1"
        Me.IndeminityAnalysisToolStripMenuItem1.Text = "Indemnity Analysis"
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Text = "Expenses"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 712)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1016, 22)
        Me.StatusStrip.TabIndex = 3
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(0, 17)
        '
        'Timer4
        '
        Me.Timer4.Enabled = True
        Me.Timer4.Interval = 5000
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        '
        'ID
        '
        Me.ID.Location = New System.Drawing.Point(12, 40)
        Me.ID.Name = "ID"
        Me.ID.Size = New System.Drawing.Size(100, 20)
        Me.ID.TabIndex = 1
        Me.ID.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 66)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(813, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(190, 160)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Training"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 78)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "You have training awaiting your confirmation."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(56, 122)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Confirm"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ID)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip2)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Name = "MDIParent1"
        Me.Text = "HRMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
