' PLACEHOLDER: replaced by its own issue.
Public Class Department1
    Inherits System.Windows.Forms.Form
End Class
