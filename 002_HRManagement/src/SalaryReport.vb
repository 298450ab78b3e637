' PLACEHOLDER: replaced by its own issue.
Public Class SalaryReport
    Inherits System.Windows.Forms.Form
End Class
