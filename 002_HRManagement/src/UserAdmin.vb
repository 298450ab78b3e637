' PLACEHOLDER: replaced by its own issue.
Public Class UserAdmin
    Inherits System.Windows.Forms.Form
End Class
