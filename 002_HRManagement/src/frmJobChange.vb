' Lets an approver work through two queues of pending requests: job changes in the JobChange table
' and appraisal recommendations in AppraisalRecomment. Each queue lists only the rows whose
' SubmittedTo equals the approver value held in tempvalue. Each combo box reloads its employee IDs
' every time it drops down, reading through a reader from Class1.getData, then closing both the
' reader and the shared Class1.conn. Approve and Reject overwrite SubmittedTo with a status word,
' which takes the row out of that approver's queue. Approving either kind of request then opens a
' User form under the same MDI parent with the employee ID filled in.
Imports ClassLibrary1
Imports System.Data.OleDb

Public Class frmJobChange
    ''' <summary>
    ''' Approver value that every query filters SubmittedTo on; it is set only through
    ''' form1TextBoxValue, so the caller has to assign that property before the drop-downs or
    ''' buttons are used.
    ''' </summary>
    Dim tempvalue As String
    Public Property form1TextBoxValue() As String
        Get
            Return tempvalue

        End Get
        Set(ByVal Value As String)
            tempvalue = Value
        End Set
    End Property

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmJobChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmbEmpID_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEmpID.DropDown
        Dim cls As New Class1
        Dim dr As OleDbDataReader = Nothing
        Try
            ' Quotes in the approver value are doubled before it is embedded, so a value like ab'c
            ' becomes ab''c and stays inside one SQL string literal.
            dr = cls.getData("select Employee_Id from JobChange where SubmittedTo = '" + Replace(tempvalue, "'", "''") + "'")
            ' Clearing happens only after getData returns, so if the query throws, the previous
            ' list stays in place; on success the list is rebuilt from scratch on every drop-down,
            ' so IDs are not added twice.
            cmbEmpID.Items.Clear()
            While dr.Read
                cmbEmpID.Items.Add(dr(0))
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' dr stays Nothing when getData itself throws, hence the check; the reader is closed
            ' before the shared connection it reads from.
            If dr IsNot Nothing Then
                dr.Close()
            End If
            Class1.conn.Close()
        End Try
    End Sub

    Private Sub btnApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApprove.Click
        ' Text rather than SelectedIndex is checked, so any non-empty text in the box is accepted
        ' and sent to the update.
        If cmbEmpID.Text = "" Then
            MessageBox.Show("Please Select Employee ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID.Focus()
        Else
            Dim cls As New Class1
            ' Keyed by Employee_Id and this approver, so only the JobChange rows submitted to this
            ' approver are marked.
            cls.updateData("update JobChange set SubmittedTo = 'Approved' where Employee_Id = '" + Replace(cmbEmpID.Text, "'", "''") + "' and SubmittedTo = '" + Replace(tempvalue, "'", "''") + "'")
            MessageBox.Show("Job Change Approved For Employee With ID " + cmbEmpID.Text, "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After approval a User form is opened for the same employee; the ID is set after
            ' Show, and ListBox1 is hidden so TextBox1 ends up focused with its text selected.
            Dim userForm As New User
            userForm.MdiParent = Me.MdiParent
            userForm.Show()
            userForm.TextBox1.Text = cmbEmpID.Text
            userForm.ListBox1.Focus()
            ' ListBox1 may be empty (User fills it nowhere), and SelectedIndex 0 would then throw.
            If userForm.ListBox1.Items.Count > 0 Then userForm.ListBox1.SelectedIndex = 0
            userForm.ListBox1.Visible = False
            userForm.TextBox1.Focus()
            userForm.TextBox1.SelectAll()
            ' Clearing the selection resets the box for the next request; the approved ID will not
            ' come back on the next drop-down because its SubmittedTo now reads Approved.
            cmbEmpID.SelectedIndex = -1
        End If
    End Sub

    Private Sub btnReject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReject.Click
        If cmbEmpID.Text = "" Then
            MessageBox.Show("Please Select Employee ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID.Focus()
        Else
            Dim cls As New Class1
            ' Same filter as approval, but the status word is Rejected, and no follow-up form is
            ' opened.
            cls.updateData("update JobChange set SubmittedTo = 'Rejected' where Employee_Id = '" + Replace(cmbEmpID.Text, "'", "''") + "' and SubmittedTo = '" + Replace(tempvalue, "'", "''") + "'")
            MessageBox.Show("Job Change Rejected For Employee With ID " + cmbEmpID.Text, "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID.SelectedIndex = -1
        End If
    End Sub

    Private Sub cmbEmpID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmpID.SelectedIndexChanged

    End Sub

    Private Sub btnExit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit1.Click
        Me.Close()
    End Sub

    Private Sub cmbEmpID1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbEmpID1.DropDown
        Dim cls As New Class1
        Dim dr As OleDbDataReader = Nothing
        Try
            dr = cls.getData("select Employee_Id from AppraisalRecomment where SubmittedTo = '" + Replace(tempvalue, "'", "''") + "'")
            cmbEmpID1.Items.Clear()
            While dr.Read
                cmbEmpID1.Items.Add(dr(0))
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If dr IsNot Nothing Then
                dr.Close()
            End If
            Class1.conn.Close()
        End Try
    End Sub

    Private Sub cmbEmpID1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmpID1.SelectedIndexChanged
        ' Setting SelectedIndex to -1 after approve or reject raises this event too, so the guard
        ' skips the lookup in that case.
        If cmbEmpID1.SelectedIndex <> -1 Then
            Dim cls As New Class1
            Dim dr As OleDbDataReader = Nothing
            Try
                dr = cls.getData("select Appraisal from AppraisalRecomment where Employee_Id = '" + Replace(cmbEmpID1.Text, "'", "''") + "' and SubmittedTo = '" + Replace(tempvalue, "'", "''") + "'")
                ' Every matching row overwrites txtAppraisal, so with several rows the last one
                ' read wins; with none, the box keeps whatever text it held before, and that text
                ' is what Approve writes to UserC.
                While dr.Read
                    txtAppraisal.Text = CStr(dr(0))
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                If dr IsNot Nothing Then
                    dr.Close()
                End If
                Class1.conn.Close()
            End Try
        End If
    End Sub

    Private Sub btnReject1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReject1.Click
        If cmbEmpID1.Text = "" Then
            MessageBox.Show("Please Select Employee ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID1.Focus()
        Else
            Dim cls As New Class1
            ' Rejecting an appraisal only changes its status; UserC is left untouched.
            cls.updateData("update AppraisalRecomment set SubmittedTo = 'Rejected' where Employee_Id = '" + Replace(cmbEmpID1.Text, "'", "''") + "' and SubmittedTo = '" + Replace(tempvalue, "'", "''") + "'")
            MessageBox.Show("Job Change Rejected For Employee With ID " + cmbEmpID1.Text, "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID1.SelectedIndex = -1
        End If
    End Sub

    Private Sub btnApprove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApprove1.Click
        If cmbEmpID1.Text = "" Then
            MessageBox.Show("Please Select Employee ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbEmpID1.Focus()
        Else
            Dim cls As New Class1
            cls.updateData("update AppraisalRecomment set SubmittedTo = 'Approved' where Employee_Id = '" + Replace(cmbEmpID1.Text, "'", "''") + "' and SubmittedTo = '" + Replace(tempvalue, "'", "''") + "'")
            ' The appraisal text becomes the employee's Profession in UserC, matched by User_ID
            ' against the employee ID; it runs as a separate update after the AppraisalRecomment
            ' row is marked Approved.
            cls.updateData("update UserC set Profession = '" + Replace(txtAppraisal.Text, "'", "''") + "' where User_ID = '" + Replace(cmbEmpID1.Text, "'", "''") + "'")
            MessageBox.Show("Job Change Approved For Employee With ID " + cmbEmpID1.Text, "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Dim userForm As New User
            userForm.MdiParent = Me.MdiParent
            userForm.Show()
            userForm.TextBox1.Text = cmbEmpID1.Text
            userForm.ListBox1.Focus()
            If userForm.ListBox1.Items.Count > 0 Then userForm.ListBox1.SelectedIndex = 0
            userForm.ListBox1.Visible = False
            userForm.TextBox1.Focus()
            userForm.TextBox1.SelectAll()
            cmbEmpID1.SelectedIndex = -1
        End If
    End Sub
End Class
