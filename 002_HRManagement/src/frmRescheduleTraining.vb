' Lets a user pick a training record by Id, shows its stored start and end dates, and saves new
' dates with a recomputed day count. The Id list is reloaded from the Training table each time the
' combo opens. Choosing an Id fills both date pickers and the days field. Moving the start date
' then shifts the end date to keep that span. Each query goes through Class1, and its shared
' connection is closed after every call.
Imports System.Data.OleDb
Imports ClassLibrary1

Public Class frmRescheduleTraining
    ''' <summary>
    ''' Length of the loaded training in days, counting both ends; it is zero until an Id is
    ''' selected.
    ''' </summary>
    Dim days As Double
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub cmbID_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbID.DropDown
        Dim obj As New Class1
        Dim rdr As OleDbDataReader
        Try
            rdr = obj.getData("select Id from Training")
            cmbID.Items.Clear()
            Do While rdr.Read
                cmbID.Items.Add(rdr(0))
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Class1.conn.Close()
        End Try
    End Sub

    Private Sub cmbID_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbID.SelectedIndexChanged
        If cmbID.SelectedIndex <> -1 Then
            Dim obj As New Class1
            Dim rdr As OleDbDataReader
            Try
                ' Single quotes are doubled so the Id stays inside one SQL string literal.
                rdr = obj.getData("select DFrom,DTo,Days from Training where Id = '" & cmbID.Text.Replace("'", "''") & "'")
                Do While rdr.Read
                    ' Setting dtScFrom fires dtScFrom_ValueChanged with the previous days value,
                    ' but the next line then overwrites dtScTo with the stored end date.
                    dtScFrom.Value = rdr(0)
                    dtScTo.Value = rdr(1)
                    days = Convert.ToDouble(rdr(2))
                Loop
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Class1.conn.Close()
            End Try
        End If
    End Sub

    Private Sub dtScFrom_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtScFrom.ValueChanged
        Try
            ' Throws past the picker's MaxDate; dtScTo then keeps its old value. Both ends count
            ' in days, as in btnUpdate_Click.
            dtScTo.Value = dtScFrom.Value.AddDays(days - 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        If cmbID.SelectedIndex <> -1 Then
            Dim obj As New Class1
            Dim day As String = Nothing
            Try
                ' Going through the short date string drops the time of day, so a span from the
                ' 10th to the 12th gives DateDiff 2, plus 1, which is 3 days.
                Dim d1 As Date = dtScFrom.Value.ToShortDateString
                Dim d2 As Date = dtScTo.Value.ToShortDateString
                day = (DateDiff(DateInterval.Day, d1, d2) + 1).ToString
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            obj.updateData("update Training set DFrom = '" & dtScFrom.Value.ToShortDateString & "',dTo='" & dtScTo.Value.ToShortDateString _
            & "',Days = " & day & " where Id = '" & cmbID.Text.Replace("'", "''") & "'")
        Else
            MessageBox.Show("Please Select Training ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbID.Focus()
        End If
    End Sub
End Class
