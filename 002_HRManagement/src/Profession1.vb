' PLACEHOLDER: replaced by its own issue.
Public Class Profession1
    Inherits System.Windows.Forms.Form
End Class
