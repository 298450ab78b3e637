' PLACEHOLDER: replaced by its own issue.
Public Class Document
    Inherits System.Windows.Forms.Form
End Class
