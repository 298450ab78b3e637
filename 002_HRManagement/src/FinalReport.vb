''' <summary>
''' Handles its base class's Load event with an empty handler, so loading runs no code of its own.
''' </summary>
Public Class FinalReport

    Private Sub FinalReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
