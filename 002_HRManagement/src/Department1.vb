''' <summary>
''' Department list: table and column both Department, titled Department.
''' </summary>
Public Class Department1
    Inherits ListMaster

    Public Sub New()
        MyBase.New("Department", "Department", "Department")
    End Sub
End Class
