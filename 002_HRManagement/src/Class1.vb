Imports System.Data.OleDb

Namespace Global.ClassLibrary1

    ''' <summary>
    ''' Data-access helper. getData leaves the shared connection open for the reader it returns;
    ''' the caller closes the reader and Class1.conn. The other calls open and close it themselves.
    ''' </summary>
    Public Class Class1

        Public Shared conn As New OleDbConnection(HRManagement.My.Settings.ConnectionString)

        Public Function getData(ByVal sql As String) As OleDbDataReader
            If conn.State = ConnectionState.Open Then conn.Close()
            conn.Open()
            Dim cmd As New OleDbCommand(sql, conn)
            Return cmd.ExecuteReader()
        End Function

        Public Sub insertData(ByVal sql As String)
            execute(sql)
        End Sub

        Public Sub updateData(ByVal sql As String)
            execute(sql)
        End Sub

        Public Sub deleteData(ByVal sql As String)
            execute(sql)
        End Sub

        Private Sub execute(ByVal sql As String)
            If conn.State = ConnectionState.Open Then conn.Close()
            conn.Open()
            Try
                Dim cmd As New OleDbCommand(sql, conn)
                cmd.ExecuteNonQuery()
            Finally
                conn.Close()
            End Try
        End Sub

    End Class

End Namespace
