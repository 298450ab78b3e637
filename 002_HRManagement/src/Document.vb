''' <summary>
''' Document list: table and column both Document, titled Document.
''' </summary>
Public Class Document
    Inherits ListMaster

    Public Sub New()
        MyBase.New("Document", "Document", "Document")
    End Sub
End Class
