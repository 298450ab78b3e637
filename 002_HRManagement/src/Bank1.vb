' PLACEHOLDER: replaced by its own issue.
Public Class Bank1
    Inherits System.Windows.Forms.Form
End Class
