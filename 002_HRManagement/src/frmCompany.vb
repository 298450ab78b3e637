' PLACEHOLDER: replaced by its own issue.
Public Class frmCompany
    Inherits System.Windows.Forms.Form
End Class
