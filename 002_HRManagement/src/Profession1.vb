''' <summary>
''' A ListMaster form given "Prof" and "Profession"; User opens it from Button28.
''' </summary>
Public Class Profession1
    Inherits ListMaster

    Public Sub New()
        MyBase.New("Prof", "Profession", "Profession")
    End Sub
End Class
