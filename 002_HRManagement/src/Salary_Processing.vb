Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports System.Math

Public Class Salary_Processing
    Dim bm As BindingManagerBase
    Dim sda As OleDb.OleDbDataAdapter
    Dim ds As New DataSet
    Private Sub Salary_Processing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Open throws on an already open connection, so it is closed first.
        If (Conn.State = ConnectionState.Open) Then
            Conn.Close()
        End If
        Conn.Open()
        sda = New OleDb.OleDbDataAdapter("select User_ID,Basic,Housing,Transport,Fuel,Other from Earning", conn)
        ' ds is form-level and Fill appends, so earlier rows are cleared first.
        ds.Clear()
        Dim cb As OleDb.OleDbCommandBuilder = New OleDbCommandBuilder(sda)
        sda.Fill(ds, "Earning")
        bm = Me.BindingContext(ds, "Earning")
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

        For i As Integer = 0 To DataGridView2.Rows.Count - 1
            ' These defaults give n = 14 and f = 14, so earnings stay unprorated until days are
            ' edited.
            DataGridView2.Item(1, i).Value = 10
            DataGridView2.Item(2, i).Value = 0
            DataGridView2.Item(3, i).Value = 0
            DataGridView2.Item(4, i).Value = 0
            DataGridView2.Item(5, i).Value = 0
            DataGridView2.Item(6, i).Value = 4

            ' DataGridView4 is bound to the same ds1 table as DataGridView2, so index i always
            ' exists in both.
            DataGridView4.Item(1, i).Value = 0
            DataGridView4.Item(2, i).Value = 0
            DataGridView4.Item(3, i).Value = 0
            DataGridView4.Item(4, i).Value = 0

        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i, f, g, h, j, k, l, m, n As Integer
        Dim a, b, c, d, xb, xc, xd, xf As Double

        ' Each row is matched by index across all four grids, not by User_ID. Edited day counts go
        ' through CInt, which rounds to even, so 2.5 becomes 2.
        For i = 0 To DataGridView2.Rows.Count - 1
            g = CInt(DataGridView2.Item(1, i).Value)
            h = CInt(DataGridView2.Item(2, i).Value)
            j = CInt(DataGridView2.Item(3, i).Value)
            m = CInt(DataGridView2.Item(4, i).Value)
            k = CInt(DataGridView2.Item(5, i).Value)
            l = CInt(DataGridView2.Item(6, i).Value)
            ' Total days n counts every column. Paid days f leaves out LWOP and AL.
            n = g + h + j + m + k + l
            f = g + j + m + l

            ' Housing is not read here. DataGridView3 keeps the loaded Housing and adds it to the
            ' total unprorated. CDbl throws if an amount is DBNull.
            c = CDbl(DataGridView1.Item(1, i).Value)
            a = CDbl(DataGridView1.Item(3, i).Value)
            b = CDbl(DataGridView1.Item(4, i).Value)
            d = CDbl(DataGridView1.Item(5, i).Value)
            ' When n = 0 the prorated amounts are 0. Example: Basic 3000, n = 30, f = 28 gives
            ' 3000 / 30 * 28 = 2800.
            xb = If(n = 0, 0.0, (c / n) * f)
            xc = If(n = 0, 0.0, (a / n) * f)
            xd = If(n = 0, 0.0, (b / n) * f)
            xf = If(n = 0, 0.0, (d / n) * f)
            DataGridView3.Item(1, i).Value = xb.ToString
            DataGridView3.Item(3, i).Value = xc.ToString
            DataGridView3.Item(4, i).Value = xd.ToString
            DataGridView3.Item(5, i).Value = xf.ToString
            ' The prorated values are stored as strings and parsed back with the current culture
            ' before summing.
            DataGridView3.Item(6, i).Value = Convert.ToDouble(DataGridView3.Item(1, i).Value) + If(IsDBNull(DataGridView3.Item(2, i).Value), 0.0, Convert.ToDouble(DataGridView3.Item(2, i).Value)) + Convert.ToDouble(DataGridView3.Item(3, i).Value) + Convert.ToDouble(DataGridView3.Item(4, i).Value) + Convert.ToDouble(DataGridView3.Item(5, i).Value)
            DataGridView4.Item(5, i).Value = Convert.ToDouble(DataGridView4.Item(1, i).Value) + Convert.ToDouble(DataGridView4.Item(2, i).Value) + Convert.ToDouble(DataGridView4.Item(3, i).Value) + Convert.ToDouble(DataGridView4.Item(4, i).Value)
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub
End Class
