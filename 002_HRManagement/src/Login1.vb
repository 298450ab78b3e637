' PLACEHOLDER: replaced by the start issue.
Public Class Login1
    Inherits System.Windows.Forms.Form
    Friend WithEvents ComboBox1 As New System.Windows.Forms.ComboBox
End Class
