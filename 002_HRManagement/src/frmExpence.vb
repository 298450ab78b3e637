''' <summary>
''' ListMaster screen for expense names, stored in CosExpences column Expences.
''' </summary>
Public Class frmExpence
    Inherits ListMaster

    Public Sub New()
        MyBase.New("CosExpences", "Expences", "Expense")
    End Sub
End Class
