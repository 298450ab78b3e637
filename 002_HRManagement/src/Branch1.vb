''' <summary>
''' Branch list: table B_Name, column Branch, window titled Branch.
''' </summary>
Public Class Branch1
    Inherits ListMaster

    Public Sub New()
        MyBase.New("B_Name", "Branch", "Branch")
    End Sub
End Class
