' PLACEHOLDER: replaced by its own issue.
Public Class TelphoneReport
    Inherits System.Windows.Forms.Form
End Class
