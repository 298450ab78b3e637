Imports System.Data.Odbc

''' <summary>
''' Test helper: runs SQL on the program's database (the program's own connection string, less
''' the OLE DB provider part) to set up rows and read what a form stored.
''' </summary>
Public Module Db

    Private Function Open() As OdbcConnection
        Dim cs = HRManagement.My.Settings.ConnectionString.Replace("Provider=MSDASQL;", "")
        Dim cn As New OdbcConnection(cs)
        cn.Open()
        Return cn
    End Function

    Private Function Command(ByVal cn As OdbcConnection, ByVal sql As String, ByVal values As Object()) As OdbcCommand
        Dim cmd As New OdbcCommand(sql, cn)
        For Each v In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        Return cmd
    End Function

    ''' <summary>Runs an INSERT, UPDATE or DELETE with ? parameters.</summary>
    Public Sub Exec(ByVal sql As String, ByVal ParamArray values As Object())
        Using cn = Open()
            Command(cn, sql, values).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows of a SELECT with ? parameters.</summary>
    Public Function Rows(ByVal sql As String, ByVal ParamArray values As Object()) As DataTable
        Using cn = Open()
            Dim t As New DataTable
            Using da As New OdbcDataAdapter(Command(cn, sql, values))
                da.Fill(t)
            End Using
            Return t
        End Using
    End Function

    ''' <summary>The first column of the first row, or Nothing.</summary>
    Public Function Scalar(ByVal sql As String, ByVal ParamArray values As Object()) As Object
        Dim t = Rows(sql, values)
        If t.Rows.Count = 0 Then Return Nothing
        Return t.Rows(0)(0)
    End Function

End Module
