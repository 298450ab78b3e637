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

    ''' <summary>Fills a list with every employee id (the report screens' employee choice).</summary>
    Public Sub FillEmployeeIds(ByVal list As ComboBox)
        ' The shared connection may already be open, and opening it again would throw.
        If (Conn.State = ConnectionState.Open) Then
            Conn.Close()
        End If
        Try
            Conn.Open()
            Dim CMD As OleDbCommand = New OleDbCommand("select User_ID from UserC order by User_ID", Conn)
            Dim RD As OleDbDataReader = CMD.ExecuteReader
            Do While RD.Read
                list.Items.Add(RD(0))
            Loop
            RD.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Conn.Close()
        End Try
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
