' Lets the user view, add, delete and save rows of the Grading table through a grid bound to an
' in-memory DataSet. On load, the OleDb adapter fills the table from Conn, and a command builder
' gives it the commands that each button's Update call uses to push changes back. The load also
' reads the highest and lowest checkValue in Checks and uses them as the allowed range for the
' From and To inputs.
Imports System.Data.SqlClient
Imports ClassLibrary1

Public Class frmGrading
    Dim sda As New OleDb.OleDbDataAdapter
    Dim ds As New DataSet
    Dim bm As BindingManagerBase
    Private Sub frmGrading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            sda = New OleDb.OleDbDataAdapter("select * from Grading", Conn)
            sda.Fill(ds, "Grading")
            ' bm tracks the grid's current row, which the delete handler reads and removes.
            bm = Me.BindingContext(ds, "Grading")
            Me.DataGridView1.DataSource = ds
            Me.DataGridView1.DataMember = "Grading"
            Me.DataGridView1.Columns(0).HeaderText = "Grading Name"
            Me.DataGridView1.Columns(0).Width = 270
            Me.DataGridView1.Columns(1).HeaderText = "From"
            Me.DataGridView1.Columns(1).Width = 80
            Me.DataGridView1.Columns(2).HeaderText = "To"
            Me.DataGridView1.Columns(2).Width = 80
            ' Attaching the builder lets sda.Update generate insert, update and delete statements
            ' from the select query.
            Dim cb As New OleDb.OleDbCommandBuilder(sda)
            Dim C As New Class1
            Dim maxL As Double = 0
            Dim minL As Double = 0
            Dim dtr As OleDb.OleDbDataReader = C.getData("select max(checkValue) from Checks")
            While dtr.Read
                ' A NULL result, as from an empty Checks table, is skipped, so the bound stays at
                ' 0.
                If dtr(0).ToString <> "" Then
                    maxL = Convert.ToDouble(dtr(0))
                End If
            End While
            ' Closes Class1.conn once the reader is drained, before the second query runs.
            Class1.conn.Close()

            dtr = C.getData("select min(checkValue) from Checks")
            While dtr.Read
                If dtr(0).ToString <> "" Then
                    minL = Convert.ToDouble(dtr(0))
                End If
            End While
            Class1.conn.Close()
            cmbFrom.Maximum = maxL
            cmbFrom.Minimum = minL
            cmbTo.Maximum = maxL
            cmbTo.Minimum = minL
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Class1.conn.Close()
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Position is negative when the table has no current row.
        If bm.Position < 0 Then Exit Sub
        Try
            bm.RemoveAt(bm.Position)
            ' Removing the row only marks it deleted, and this Update call sends the delete to the
            ' database.
            sda.Update(ds, "Grading")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If txtGrading.Text.Trim = "" Then
            MessageBox.Show("Please Enter Grading Name", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            txtGrading.Focus()
            Exit Sub
        End If
        Dim dr As DataRow, dTable As DataTable
        dTable = ds.Tables("Grading")
        Try
            dr = dTable.Rows.Add(New Object() {txtGrading.Text, cmbFrom.Value, cmbTo.Value})
            sda.Update(ds, "Grading")
        Catch ex As Exception
            ' If saving fails, the new row is dropped so the local table matches the database; dr
            ' is Nothing if Rows.Add itself threw.
            If dr IsNot Nothing AndAlso dr.RowState <> DataRowState.Detached Then
                dTable.Rows.Remove(dr)
            End If
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' Saves edits made directly in the grid.
            sda.Update(ds, "Grading")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
