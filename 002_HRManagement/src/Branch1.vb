' PLACEHOLDER: replaced by its own issue.
Public Class Branch1
    Inherits System.Windows.Forms.Form
End Class
