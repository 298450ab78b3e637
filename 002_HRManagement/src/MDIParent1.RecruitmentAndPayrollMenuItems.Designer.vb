Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ReturnFromLeaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingRequestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalaryCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestForTrainingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CompanyCalendarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListAnIssueFaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RequestTicketToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HRManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ScheduleManpowerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalaryMasterIncrementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PostVacancyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchApplicantDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApplicantEvaluationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScheduleInterviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppointmentLetterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuspensionReAppointmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeTransfersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LetterTemplatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AppoinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UpdatePolicyManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeaveReturnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaultIssueManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BirthdayListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DocsExpiredToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BankTransferLetterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayrollToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalaryBatchProcessingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator

End Class
