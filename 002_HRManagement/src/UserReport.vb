' PLACEHOLDER: replaced by its own issue.
Public Class UserReport
    Inherits System.Windows.Forms.Form
End Class
