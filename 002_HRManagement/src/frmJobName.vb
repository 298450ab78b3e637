''' <summary>
''' Maintains the Jobs table through a grid and entry fields. On load, one adapter fills a shared
''' DataSet, and the grid and a binding manager are bound to the same Jobs table, so the manager's
''' position follows the grid's current row. Add, delete and update each change the in-memory table,
''' then call the adapter's Update to send the pending changes to the database. The profession list
''' is reread from the Prof table through the shared connection each time it drops down.
''' </summary>
Public Class frmJobName
    Dim sda As New OleDb.OleDbDataAdapter()
    Dim ds As New DataSet()
    Dim bm As BindingManagerBase
    Private Sub frmJobName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sda = New OleDb.OleDbDataAdapter("select * from Jobs", conn)
            ' The builder gives sda insert, update and delete commands derived from the select,
            ' which every Update call below needs.
            Dim ocb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(sda)
            sda.Fill(ds, "Jobs")
            ' bm has the grid's data source and member, so its Position is the grid's current row,
            ' which Delete relies on.
            bm = Me.BindingContext(ds, "Jobs")
            Me.DataGridView1.DataSource = ds
            Me.DataGridView1.DataMember = "Jobs"
            ' Columns are set by index, so the query must return at least five columns; fewer
            ' throws into the Catch below.
            Me.DataGridView1.Columns(0).HeaderText = "Job Code"
            Me.DataGridView1.Columns(1).HeaderText = "Job Name"
            Me.DataGridView1.Columns(2).HeaderText = "Weightage"
            Me.DataGridView1.Columns(3).HeaderText = "Profession"
            Me.DataGridView1.Columns(4).HeaderText = "Description"
            Me.DataGridView1.Columns(0).Width = 90
            Me.DataGridView1.Columns(1).Width = 170
            Me.DataGridView1.Columns(2).Width = 75
            Me.DataGridView1.Columns(3).Width = 130
            Me.DataGridView1.Columns(4).Width = 225
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If txtJobCode.Text.Trim() = "" Then
            MessageBox.Show("Please Enter Job Code", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtJobCode.Focus()
            Exit Sub
        End If
        If txtJobName.Text.Trim() = "" Then
            MessageBox.Show("Please Enter Job Name", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtJobName.Focus()
            Exit Sub
        End If
        If txtWeightage.Text.Trim() = "" Then
            MessageBox.Show("Please Enter Weightage", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtWeightage.Focus()
            Exit Sub
        End If
        ' IsNumeric accepts text such as "12.5" but rejects "abc", which keeps focus and selects
        ' the text for retyping.
        If Not IsNumeric(Me.txtWeightage.Text) Then
            MessageBox.Show("Weightage Should Be Numeric", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtWeightage.Focus()
            txtWeightage.SelectAll()
            Exit Sub
        End If
        Dim da As DataRow
        Dim newrecord As DataTable
        Dim values() As Object
        Try
            newrecord = ds.Tables("Jobs")
            ' Values match columns by position, so this order must follow the Jobs columns.
            values = New Object() {txtJobCode.Text, txtJobName.Text, txtWeightage.Text, cmbProfession.Text, txtDescription.Text}
            da = newrecord.Rows.Add(values)
            sda.Update(ds, "Jobs")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        ' The fields are reset even when the save failed, since this runs after the Try.
        Me.txtJobCode.Text = ""
        Me.txtJobName.Text = ""
        Me.txtWeightage.Text = ""
        Me.cmbProfession.SelectedIndex = -1
        txtJobCode.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Position is -1 when there are no rows, so nothing is removed then.
        If bm.Position >= 0 Then
            Try
                ' RemoveAt marks the row deleted, and the Update sends that delete.
                bm.RemoveAt(bm.Position)
                sda.Update(ds, "Jobs")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub cmbProfession_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbProfession.DropDown
        ' Closing first keeps Open from failing on an already open connection.
        conn.Close()
        conn.Open()
        Dim cmd As New OleDb.OleDbCommand("select Profession  From Prof", conn)
        Dim dr As OleDb.OleDbDataReader = Nothing
        Try
            dr = cmd.ExecuteReader()
            ' Clearing and refilling on every drop-down shows new Prof rows without reopening the
            ' form.
            Me.cmbProfession.Items.Clear()
            While dr.Read()
                Me.cmbProfession.Items.Add(dr.Item(0))
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If dr IsNot Nothing Then
                dr.Close()
            End If
        End Try
        conn.Close()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' Grid edits change ds directly, and this sends all of them at once.
            sda.Update(ds, "Jobs")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
End Class
