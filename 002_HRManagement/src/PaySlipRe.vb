' PLACEHOLDER: replaced by its own issue.
Public Class PaySlipRe
    Inherits System.Windows.Forms.Form
End Class
