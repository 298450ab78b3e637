' Loads the Earning table into four grids and works out each user's prorated pay from day counts
' typed into the form. On load, DataGridView1 shows every earning amount. DataGridView2 and
' DataGridView4 both list user IDs from the same ds1 table, with unbound columns seeded in code.
' DataGridView3 shows User_ID and Housing. Button1 reads each row's day counts and scales Basic,
' Transport, Fuel and Other by paid days over total days, then writes the results and a row total
' into DataGridView3. Rows are matched by position across grids, so all grids must keep the order
' their queries returned.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports System.Math

Public Class Salary_Processing
    Dim bm As BindingManagerBase
    Dim sda As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Holds the Earning table bound to DataGridView1; it is a field, so it outlives Load.
    ''' </summary>
    Dim ds As New DataSet
    Private Sub Salary_Processing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' OleDbConnection.Open throws if the connection is already open, so any open state is
        ' closed first.
        If (Conn.State = ConnectionState.Open) Then
            Conn.Close()
        End If
        Conn.Open()
        sda = New OleDb.OleDbDataAdapter("select User_ID,Basic,Housing,Transport,Fuel,Other from Earning", conn)
        ds.Clear()
        Dim cb As OleDb.OleDbCommandBuilder = New OleDbCommandBuilder(sda)
        sda.Fill(ds, "Earning")
        bm = Me.BindingContext(ds, "Earning")
        ' Only designer columns 0 to 5 are mapped, and by name, so their order must match the
        ' grid's index use in Button1.
        DataGridView1.Columns(0).DataPropertyName = "User_ID"
        DataGridView1.Columns(1).DataPropertyName = "Basic"
        DataGridView1.Columns(2).DataPropertyName = "Housing"
        DataGridView1.Columns(3).DataPropertyName = "Transport"
        DataGridView1.Columns(4).DataPropertyName = "Fuel"
        DataGridView1.Columns(5).DataPropertyName = "Other"
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "Earning"

        Conn.Close()

        Conn.Open()
        ' ds1 is bound to both DataGridView2 and DataGridView4, so the two grids always have the
        ' same row count and order.
        Dim sda1 As New OleDbDataAdapter("select User_ID from Earning", conn)
        Dim ds1 As New DataSet
        ds1.Clear()
        Dim cb1 As OleDb.OleDbCommandBuilder = New OleDbCommandBuilder(sda1)
        sda1.Fill(ds1, "Earning")
        bm = Me.BindingContext(ds1, "Earning")
        DataGridView2.Columns(0).DataPropertyName = "User_ID"
        DataGridView2.DataSource = ds1
        DataGridView2.DataMember = "Earning"

        Conn.Close()
        Conn.Open()


        Dim sda2 As New OleDbDataAdapter("select User_ID,Housing from Earning", conn)
        Dim ds2 As New DataSet
        ds2.Clear()
        Dim cb2 As OleDb.OleDbCommandBuilder = New OleDbCommandBuilder(sda1)
        sda2.Fill(ds2, "Earning")
        bm = Me.BindingContext(ds1, "Earning")
        DataGridView3.Columns(0).DataPropertyName = "User_ID"
        DataGridView3.Columns(2).DataPropertyName = "Housing"
        DataGridView3.DataSource = ds2
        DataGridView3.DataMember = "Earning"

        Dim sda3 As New OleDbDataAdapter("select User_ID from Earning", conn)
        Dim ds3 As New DataSet
        ds3.Clear()
        Dim cb3 As OleDbCommandBuilder = New OleDbCommandBuilder(sda1)
        sda3.Fill(ds3, "Earning")


        bm = Me.BindingContext(ds1, "Earning")
        DataGridView4.Columns(0).DataPropertyName = "User_ID"
        DataGridView4.DataSource = ds1
        DataGridView4.DataMember = "Earning"


        Conn.Close()

        ' DataGridView4 is indexed with DataGridView2's count, which holds because both show ds1.
        For i As Integer = 0 To DataGridView2.Rows.Count - 1
            ' These defaults give 14 days, all paid, so earnings stay unprorated until days are
            ' edited.
            DataGridView2.Item(1, i).Value = 10
            DataGridView2.Item(2, i).Value = 0
            DataGridView2.Item(3, i).Value = 0
            DataGridView2.Item(4, i).Value = 0
            DataGridView2.Item(5, i).Value = 0
            DataGridView2.Item(6, i).Value = 4

            DataGridView4.Item(1, i).Value = 0
            DataGridView4.Item(2, i).Value = 0
            DataGridView4.Item(3, i).Value = 0
            DataGridView4.Item(4, i).Value = 0

        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i, paidDays, present, leaveWithoutPay, leaveWithPay, annualLeave, holidays, sickLeave, totalDays As Integer
        Dim transport, fuel, basic, other, paidBasic, paidTransport, paidFuel, paidOther As Double

        ' The same index i reads DataGridView1 and writes DataGridView3, which were filled by
        ' separate selects on Earning.
        For i = 0 To DataGridView2.Rows.Count - 1
            ' CInt parses edited cell text, and text that is not a number throws here.
            present = CInt(DataGridView2.Item(1, i).Value)
            leaveWithoutPay = CInt(DataGridView2.Item(2, i).Value)
            leaveWithPay = CInt(DataGridView2.Item(3, i).Value)
            sickLeave = CInt(DataGridView2.Item(4, i).Value)
            annualLeave = CInt(DataGridView2.Item(5, i).Value)
            holidays = CInt(DataGridView2.Item(6, i).Value)
            ' Total days count every column. Paid days leave out LWOP and AL.
            totalDays = present + leaveWithoutPay + leaveWithPay + sickLeave + annualLeave + holidays
            paidDays = present + leaveWithPay + sickLeave + holidays

            ' Housing is not read here. DataGridView3 keeps the loaded Housing and adds it to the
            ' total unprorated. CDbl throws if an amount is DBNull.
            basic = CDbl(DataGridView1.Item(1, i).Value)
            transport = CDbl(DataGridView1.Item(3, i).Value)
            fuel = CDbl(DataGridView1.Item(4, i).Value)
            other = CDbl(DataGridView1.Item(5, i).Value)
            ' With no days the prorated amounts are 0. Example: Basic 3000, 30 days, 28 paid gives
            ' 3000 / 30 * 28 = 2800.
            Dim prorate = Function(amount As Double) If(totalDays = 0, 0.0, (amount / totalDays) * paidDays)
            paidBasic = prorate(basic)
            paidTransport = prorate(transport)
            paidFuel = prorate(fuel)
            paidOther = prorate(other)
            DataGridView3.Item(1, i).Value = paidBasic.ToString
            DataGridView3.Item(3, i).Value = paidTransport.ToString
            DataGridView3.Item(4, i).Value = paidFuel.ToString
            DataGridView3.Item(5, i).Value = paidOther.ToString
            ' A DBNull Housing counts as 0. Example: 2800 basic, 500 housing, 280 transport, 0
            ' fuel and 0 other gives 3580.
            DataGridView3.Item(6, i).Value = Convert.ToDouble(DataGridView3.Item(1, i).Value) + If(IsDBNull(DataGridView3.Item(2, i).Value), 0.0, Convert.ToDouble(DataGridView3.Item(2, i).Value)) + Convert.ToDouble(DataGridView3.Item(3, i).Value) + Convert.ToDouble(DataGridView3.Item(4, i).Value) + Convert.ToDouble(DataGridView3.Item(5, i).Value)
            ' Column 5 sums columns 1 to 4, which Load seeds with 0, so it stays 0 until those
            ' cells are edited.
            DataGridView4.Item(5, i).Value = Convert.ToDouble(DataGridView4.Item(1, i).Value) + Convert.ToDouble(DataGridView4.Item(2, i).Value) + Convert.ToDouble(DataGridView4.Item(3, i).Value) + Convert.ToDouble(DataGridView4.Item(4, i).Value)
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub
End Class
