' PLACEHOLDER: replaced by its own issue.
Public Class SalAdvRep
    Inherits System.Windows.Forms.Form
End Class
