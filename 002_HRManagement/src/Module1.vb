Imports System.Data.OleDb

''' <summary>
''' Values shared by the whole program: the one connection that the forms open and close around
''' each query, and the employee ids that a screen hands to the report it opens.
''' </summary>
Public Module Module1

    Public Conn As New OleDbConnection(My.Settings.ConnectionString)

    ' The employee whose appraisal frmRecommentation and frmPrintRecomment show.
    Public tmpStrID As String = ""

    ' The employee whose job description frmPrintJobDescription prints.
    Public empId As String = ""

    ''' <summary>
    ''' A command on Conn with one "?" parameter per value, in placeholder order.
    ''' </summary>
    Public Function Command(ByVal sql As String, ByVal ParamArray values() As Object) As OleDbCommand
        Dim cmd As New OleDbCommand(sql, Conn)
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Fills the items of a list from the first column of a query with one "?" parameter per
    ''' value. The drop-downs run it on every opening, so entries added meanwhile in the master
    ''' forms appear.
    ''' </summary>
    Public Sub FillList(ByVal items As IList, ByVal sql As String, ByVal ParamArray values() As Object)
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Try
            Conn.Open()
            Dim Dr As OleDbDataReader = Command(sql, values).ExecuteReader()
            items.Clear()
            While Dr.Read
                items.Add(Dr.Item(0))
            End While
            Dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Conn.Close()
    End Sub

    ''' <summary>Gives the report its data and shows it in a ReportView beside the caller.</summary>
    Public Sub ShowReport(ByVal caller As Form, ByVal rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal ds As DataSet)
        rpt.SetDataSource(ds)
        Dim obj As New ReportView
        obj.MdiParent = caller.MdiParent
        obj.Show()
        obj.CrystalReportViewer1.ReportSource = rpt
    End Sub

End Module
