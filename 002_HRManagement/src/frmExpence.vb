' PLACEHOLDER: replaced by its own issue.
Public Class frmExpence
    Inherits System.Windows.Forms.Form
End Class
