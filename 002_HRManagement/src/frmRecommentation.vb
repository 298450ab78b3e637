' Shows one employee's appraisal rows and their totals on a form, suggests a grading band from the
' actual total, and records that grading with a chosen appraisal type and a recommending user.
' Load fills the grid from the Appraisal table for the employee id held in tmpStrID, sums three
' numeric columns into text boxes, then fills the grading list and employee name through
' ClassLibrary1.Class1 readers. The print button writes the grading and appraisal back to the
' employee's Appraisal rows before opening the print form. The department combo feeds the user id
' combo, and submit inserts the recommendation row.
Imports System.Data.OleDb

Public Class frmRecommentation
    Dim sda As OleDbDataAdapter
    Dim ds As New DataSet
    Private bm As BindingManagerBase
    Private Sub frmRecommentation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Every text value put into SQL here and below has its single quotes doubled with
            ' Replace so it stays inside its quoted literal.
            sda = New OleDbDataAdapter("select Slno,Point,weightage,Actual,max,min from Appraisal where Employee_Id  = '" & Replace(tmpStrID, "'", "''") & "'", Conn)
            sda.Fill(ds, "Appraisal")
            ' Binding to the DataSet with DataMember "Appraisal" is what makes Columns(0) to
            ' Columns(5) below follow the select list order, from Slno to min.
            Me.DataGridView1.DataSource = ds
            Me.DataGridView1.DataMember = "Appraisal"
            Me.DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Me.DataGridView1.Columns(0).HeaderText = "     Sl No"
            Me.DataGridView1.Columns(0).Width = 100
            Me.DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Me.DataGridView1.Columns(0).ReadOnly = True
            Me.DataGridView1.Columns(1).HeaderText = "     Point"
            Me.DataGridView1.Columns(1).Width = 150
            Me.DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Me.DataGridView1.Columns(1).ReadOnly = True
            Me.DataGridView1.Columns(2).HeaderText = "Weightage (%)"
            Me.DataGridView1.Columns(2).Width = 125
            Me.DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Me.DataGridView1.Columns(2).ReadOnly = True
            Me.DataGridView1.Columns(3).HeaderText = "     Actual"
            Me.DataGridView1.Columns(3).Width = 125
            Me.DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Me.DataGridView1.Columns(3).ReadOnly = True
            Me.DataGridView1.Columns(3).DefaultCellStyle.Format = "0.00"
            Me.DataGridView1.Columns(4).HeaderText = "    Max"
            Me.DataGridView1.Columns(4).Width = 125
            Me.DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Me.DataGridView1.Columns(4).ReadOnly = True
            Me.DataGridView1.Columns(4).DefaultCellStyle.Format = "0.00"
            Me.DataGridView1.Columns(5).HeaderText = "    Min"
            Me.DataGridView1.Columns(5).Width = 125
            Me.DataGridView1.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Me.DataGridView1.Columns(5).ReadOnly = True
            Me.DataGridView1.Columns(5).DefaultCellStyle.Format = "0.00"
            Dim actual, max, min As Double
            actual = max = min = 0

            For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
                actual = actual + Convert.ToDouble(Me.DataGridView1(3, i).Value)
                max = max + Convert.ToDouble(Me.DataGridView1(4, i).Value)
                min = min + Convert.ToDouble(Me.DataGridView1(5, i).Value)
            Next

            Me.txtActual.Text = actual.ToString("0.00")
            Me.txtMax.Text = max.ToString("0.00")
            Me.txtMin.Text = min.ToString("0.00")

            Dim obj As New ClassLibrary1.Class1
            Dim rdr As OleDbDataReader
            Try
                ' Loads every grading name so the user can override the suggested one.
                rdr = obj.getData("select gradingName from Grading")
                cmbGrading.Items.Clear()
                While rdr.Read()
                    cmbGrading.Items.Add(rdr(0))
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' The shared ClassLibrary1.Class1.conn is closed after each reader, whether the
                ' query worked or not.
                ClassLibrary1.Class1.conn.Close()
            End Try
            Try
                ' Picks the band whose fromVal to toVal range holds the actual total; with an
                ' actual of 72.5 and a band from 70 to 80, that band's name becomes the combo
                ' text. If bands overlap, the last row read wins, and if none match the text stays
                ' as it was.
                rdr = obj.getData("select gradingName from Grading where fromVal <= " & actual & " and toVal >= " & actual & "")
                While rdr.Read()
                    Me.cmbGrading.Text = rdr(0)
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ClassLibrary1.Class1.conn.Close()
            End Try
            Try
                Me.txtId.Text = tmpStrID
                ' The id box is set first so it shows the id even if the name lookup fails; the
                ' last matching UserC row gives the name.
                rdr = obj.getData("select Name from UserC where User_ID = '" & Replace(tmpStrID, "'", "''") & "'")
                While rdr.Read()
                    Me.txtName.Text = rdr(0)
                End While

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ClassLibrary1.Class1.conn.Close()
            End Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads the profession list each time the list opens, so it tracks the Prof table rather
    ''' than a copy kept from an earlier load.
    ''' </summary>
    Private Sub cmbAppraisal_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAppraisal.DropDown
        Try
            Dim obj As New ClassLibrary1.Class1
            Dim rdr As OleDbDataReader
            rdr = obj.getData("select Profession from Prof")
            cmbAppraisal.Items.Clear()
            While rdr.Read()
                cmbAppraisal.Items.Add(rdr(0))
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ClassLibrary1.Class1.conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Both combos must have text before anything is written; the check stops at the first empty
    ''' one and gives it focus.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If cmbAppraisal.Text = "" Then
            MessageBox.Show("Please Select Appraisal", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbAppraisal.Focus()
        ElseIf cmbGrading.Text = "" Then
            MessageBox.Show("Please Select Grading", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbGrading.Focus()
        Else

            Dim obj As New ClassLibrary1.Class1
            ' Stamps the grading as action and the appraisal type on every Appraisal row of the
            ' employee shown in txtId, then opens the print form as a child of the same MDI
            ' parent.
            obj.updateData("update Appraisal set action = '" & Replace(cmbGrading.Text, "'", "''") & "',appraisal = '" & Replace(cmbAppraisal.Text, "'", "''") & "' where Employee_Id = '" & Replace(txtId.Text, "'", "''") & "'")
            Dim f As New frmPrintRecomment
            f.MdiParent = Me.MdiParent
            f.Show()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the department list on each open. The Finally closes the reader if one was made,
    ''' then both the form's Conn and the library connection.
    ''' </summary>
    Private Sub cmbDept_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDept.DropDown
        Dim rdr As OleDbDataReader
        Try
            Dim obj As New ClassLibrary1.Class1
            rdr = obj.getData("select Department from Department")
            cmbDept.Items.Clear()
            While rdr.Read()
                cmbDept.Items.Add(rdr(0))
            End While

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            If rdr IsNot Nothing Then rdr.Close()
            Conn.Close()
            ClassLibrary1.Class1.conn.Close()
        End Try
    End Sub

    Private Sub cmbDept_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDept.SelectedIndexChanged
        ' Index -1 is skipped because submit resets the selection to -1, which raises this event
        ' with no department to query.
        If cmbDept.SelectedIndex <> -1 Then
            Dim rdr As OleDbDataReader
            Try
                ' Conn is closed before the query as well as after it in the Finally.
                Conn.Close()
                Dim obj As New ClassLibrary1.Class1
                ' Lists the user ids belonging to the chosen department as possible recommenders.
                rdr = obj.getData("select User_ID from UserC where Department = '" & Replace(cmbDept.Text, "'", "''") & "'")
                cmbUserid.Items.Clear()
                While rdr.Read()
                    cmbUserid.Items.Add(rdr(0))
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error")
            Finally
                If rdr IsNot Nothing Then rdr.Close()
                Conn.Close()
                ClassLibrary1.Class1.conn.Close()
            End Try
        End If
    End Sub

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        If cmbDept.Text = "" Then
            MessageBox.Show("Please Select Department", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbDept.Focus()
        ElseIf cmbUserid.Text = "" Then
            MessageBox.Show("Please Select User ID", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            cmbUserid.Focus()
        Else
            Dim obj As New ClassLibrary1.Class1
            ' Inserts by column position: the employee id, the appraisal type, then the chosen
            ' user id. Only department and user id are checked above, so an empty appraisal text
            ' is inserted as an empty string.
            obj.insertData("insert into AppraisalRecomment values('" & Replace(txtId.Text, "'", "''") & "','" & Replace(cmbAppraisal.Text, "'", "''") & "','" & Replace(cmbUserid.Text, "'", "''") & "')")
            MessageBox.Show("Successfully Submitted", "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Clearing both selections readies the form for another recommendation for the same
            ' employee.
            cmbDept.SelectedIndex = -1
            cmbUserid.SelectedIndex = -1
        End If

    End Sub
End Class
