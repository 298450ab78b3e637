' Loads the signed-in employee's leave requests, other request statuses and loan applications into
' three list views when the form opens. The employee ID comes from form1TextBoxValue, so the
' caller must set it before the form loads. Each query runs on the shared connection Conn, which
' is opened and closed around each query in turn.
Imports System.Data.OleDb
Public Class Reqstatus


    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs three read-only queries in a fixed order: leave requests into ListView4, status details
    ''' into ListView1, then loans into ListView2. Rows are appended to the lists and are not
    ''' cleared first.
    ''' </summary>
    Private Sub Reqstatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '************************************************Updation Work For ListView 4******************************************************

        If Conn.State = ConnectionState.Open Then
            Conn.Close()
        End If
        Conn.Open()
        ' OleDb binds parameters by position, not by name, so the single "?" placeholder takes the
        ' first parameter added below.
        Dim comm18 As OleDbCommand = New OleDbCommand("select Leave_Type,Start_Date,End_Date,No_of_Days,Status from Emply_Leave_Request where User_ID=?", Conn)
        ' If(tempvalue, "") sends an empty string instead of Nothing when the property was never
        ' set, so the query runs but matches only that ID value.
        comm18.Parameters.AddWithValue("?", If(tempvalue, ""))

        Dim lstitm18 As New ListViewItem


        Dim oledbread18 As OleDbDataReader
        Try
            oledbread18 = comm18.ExecuteReader
            While oledbread18.Read
                ' The first selected column becomes the row's text and each later column becomes a
                ' sub-item in SELECT order, so the ListView columns must follow that order.
                lstitm18 = ListView4.Items.Add(oledbread18.Item(0))
                lstitm18.SubItems.Add(oledbread18.Item(1))
                lstitm18.SubItems.Add(oledbread18.Item(2))
                lstitm18.SubItems.Add(oledbread18.Item(3))
                lstitm18.SubItems.Add(oledbread18.Item(4))

            End While
            oledbread18.Close()
        Catch ex As Exception
            ' A failed query shows its message and the remaining lists still load, because
            ' execution continues after the Catch.
            MessageBox.Show(ex.Message)

        Finally

        End Try
        ' This runs whether or not the query failed, so the next Conn.Open starts from a closed
        ' connection.
        Conn.Close()
        '****************************************Updation for list view 1*****************************************************************
        Conn.Open()

        Dim comm19 As OleDbCommand = New OleDbCommand("select request,status,Department from Status_Details where User_ID=? ", Conn)
        comm19.Parameters.AddWithValue("?", If(tempvalue, ""))

        Dim lstitm19 As New ListViewItem

        Dim oledbread19 As OleDbDataReader




        Try
            oledbread19 = comm19.ExecuteReader
            While oledbread19.Read
                lstitm19 = ListView1.Items.Add(oledbread19.Item(0))
                lstitm19.SubItems.Add(oledbread19.Item(1))
                lstitm19.SubItems.Add(oledbread19.Item(2))

            End While
            oledbread19.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally

        End Try

        Conn.Close()
        '**********************************************Updation for listview 2 *********************************************************
        Conn.Open()
        Dim comm20 As OleDbCommand = New OleDbCommand("select LoanDate,LoanAmt,Instm,Status from LoanApp where EmplyID=?", Conn)
        comm20.Parameters.AddWithValue("?", If(tempvalue, ""))

        Dim lstitm20 As New ListViewItem

        Dim oledbread20 As OleDbDataReader


        Try
            oledbread20 = comm20.ExecuteReader
            While oledbread20.Read
                lstitm20 = ListView2.Items.Add(oledbread20.Item(0))
                lstitm20.SubItems.Add(oledbread20.Item(1))
                lstitm20.SubItems.Add(oledbread20.Item(2))
                lstitm20.SubItems.Add(oledbread20.Item(3))

            End While
            oledbread20.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally

        End Try
        Conn.Close()

    End Sub
    ''' <summary>
    ''' Holds the employee ID that all three queries filter on.
    ''' </summary>
    Private tempvalue As String

    ''' <summary>
    ''' Setting this before Load picks which employee's records are shown.
    ''' </summary>
    Public Property form1TextBoxValue() As String
        Get
            Return tempvalue
        End Get
        Set(ByVal Value As String)
            tempvalue = Value
        End Set
    End Property
End Class
