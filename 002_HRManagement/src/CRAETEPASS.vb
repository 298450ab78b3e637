' PLACEHOLDER: replaced by its own issue.
Public Class CRAETEPASS
    Inherits System.Windows.Forms.Form
End Class
