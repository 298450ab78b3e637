''' <summary>
''' A ListMaster form given "Qualification" three times; User opens it from Button32.
''' </summary>
Public Class Qualification
    Inherits ListMaster

    Public Sub New()
        MyBase.New("Qualification", "Qualification", "Qualification")
    End Sub
End Class
