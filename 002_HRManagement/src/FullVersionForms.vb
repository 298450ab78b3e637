' Screens of the full version. Only old menu handlers that no menu item calls open them; in this
' edition each is an empty window, with form1TextBoxValue where its caller hands on the user id.

Public Class AdminPost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An auto-implemented property: it starts as Nothing and holds whatever the opening handler
    ''' assigns, here PostVacanciesToolStripMenuItem_Click passing tempvalue.
    ''' </summary>
    Public Property form1TextBoxValue() As String
End Class

''' <summary>
''' Classes without form1TextBoxValue are opened without assigning it, as BanToolStripMenuItem_Click
''' does; adding that assignment to a handler would not compile until the property is added here.
''' </summary>
Public Class bankTra
    Inherits System.Windows.Forms.Form
End Class

Public Class Company_Name
    Inherits System.Windows.Forms.Form
End Class

Public Class Cost
    Inherits System.Windows.Forms.Form
End Class

Public Class Denominations
    Inherits System.Windows.Forms.Form
End Class

Public Class DocApp
    Inherits System.Windows.Forms.Form

    Public Property form1TextBoxValue() As String
End Class

Public Class DocISSUE
    Inherits System.Windows.Forms.Form

    Public Property form1TextBoxValue() As String
End Class

Public Class DutyRes
    Inherits System.Windows.Forms.Form
End Class

Public Class EmployeeRequest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Three MDIParent1 handlers open this form, the employee, HOD and HR request items, and each
    ''' passes tempvalue.
    ''' </summary>
    Public Property form1TextBoxValue() As String
End Class

''' <summary>
''' Opened by two MDIParent1 handlers, ToolStripMenuItem1_Click and
''' UserSearchToolStripMenuItem_Click.
''' </summary>
Public Class Emply_Search
    Inherits System.Windows.Forms.Form
End Class

Public Class FinalSet
    Inherits System.Windows.Forms.Form
End Class

Public Class HR_Leave
    Inherits System.Windows.Forms.Form

    Public Property form1TextBoxValue() As String
End Class

Public Class HRPost
    Inherits System.Windows.Forms.Form
End Class

Public Class indestatement
    Inherits System.Windows.Forms.Form
End Class

Public Class IssueDocuments
    Inherits System.Windows.Forms.Form
End Class

Public Class Leave_Requests
    Inherits System.Windows.Forms.Form

    Public Property form1TextBoxValue() As String
End Class

Public Class LEAVEApplication
    Inherits System.Windows.Forms.Form

    Public Property form1TextBoxValue() As String
End Class

Public Class LeavePross
    Inherits System.Windows.Forms.Form

    Public Property form1TextBoxValue() As String
End Class

''' <summary>
''' Loan_Application and LoanApllication are separate classes;
''' LoanApplicationToolStripMenuItem_Click opens this one.
''' </summary>
Public Class Loan_Application
    Inherits System.Windows.Forms.Form

    Public Property form1TextBoxValue() As String
End Class

Public Class LoanApllication
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LoToolStripMenuItem_Click sets this property, while LoanToolStripMenuItem1_Click and
    ''' ProcessLoanToolStripMenuItem2_Click open the form without it, leaving Nothing.
    ''' </summary>
    Public Property form1TextBoxValue() As String
End Class

Public Class LoanHOD
    Inherits System.Windows.Forms.Form
End Class

Public Class LoanManager
    Inherits System.Windows.Forms.Form
End Class

Public Class Lonreo
    Inherits System.Windows.Forms.Form
End Class

Public Class ManagerDoc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ProcessRequestToolStripMenuItem2_Click and its _Click_1 twin both open this form and pass
    ''' tempvalue.
    ''' </summary>
    Public Property form1TextBoxValue() As String
End Class

Public Class Memos
    Inherits System.Windows.Forms.Form

    Public Property form1TextBoxValue() As String
End Class

Public Class Register
    Inherits System.Windows.Forms.Form
End Class

Public Class SalaryAdvance
    Inherits System.Windows.Forms.Form
End Class

Public Class TelephoneDedut
    Inherits System.Windows.Forms.Form
End Class

Public Class TimeSheet
    Inherits System.Windows.Forms.Form
End Class
