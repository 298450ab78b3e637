' PLACEHOLDER: replaced by its own issue.
Public Class Attendance_Setting
    Inherits System.Windows.Forms.Form
End Class
