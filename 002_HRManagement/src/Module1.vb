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

End Module
