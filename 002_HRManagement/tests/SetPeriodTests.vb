Public Class SetPeriodTests

    <Fact>
    Public Sub EmptyPeriodIsRefused()
        Using dlg As New Dialogs, f As New HRManagement.frmSetPeriod
            f.Show()
            f.txtPeriod.Text = ""
            f.btnSubmit.PerformClick()
            Assert.Equal({"Please Enter The Period"}, dlg.Messages.ToArray())
        End Using
    End Sub

End Class
