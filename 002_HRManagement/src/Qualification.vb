' PLACEHOLDER: replaced by its own issue.
Public Class Qualification
    Inherits System.Windows.Forms.Form
End Class
