''' <summary>
''' Bank list: table BankMaster, column BankName, window titled Bank.
''' </summary>
Public Class Bank1
    Inherits ListMaster

    Public Sub New()
        MyBase.New("BankMaster", "BankName", "Bank")
    End Sub
End Class
