''' <summary>
''' A one-column master list (departments, banks, ...): shows the names in the table, adds a typed
''' name and deletes the selected one. Each master form names its table, column and title.
''' </summary>
Public Class ListMaster
    ''' <summary>
    ''' Table and column names are spliced into the SQL text, not bound, and only the constructor
    ''' sets them, from the values a derived form passes.
    ''' </summary>
    Private tableName As String
    Private columnName As String

    ''' <summary>
    ''' InitializeComponent runs first because Label1 exists only after it.
    ''' </summary>
    Public Sub New(ByVal table As String, ByVal column As String, ByVal title As String)
        InitializeComponent()
        tableName = table
        columnName = column
        Me.Text = title
        Label1.Text = title
    End Sub

    Private Sub ListMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillList()
    End Sub

    Private Sub FillList()
        ' For Bank1 this sends "select BankName from BankMaster".
        Module1.FillList(lstNames.Items, "select " & columnName & " from " & tableName)
    End Sub

    Private Sub Execute(ByVal sql As String, ByVal value As String)
        If (Conn.State = ConnectionState.Open) Then Conn.Close()
        Conn.Open()
        Try
            ' The list is refilled after the Finally, so it shows the table even when the
            ' statement failed.
            Command(sql, value).ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            Conn.Close()
        End Try
        FillList()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If txtName.Text.Trim() = "" Then
            MessageBox.Show("Please Enter " & Me.Text, "HRMS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtName.Focus()
            Exit Sub
        End If
        ' For Bank1 this becomes insert into BankMaster (BankName) values (?) with the trimmed
        ' name bound to the ?.
        Execute("insert into " & tableName & " (" & columnName & ") values (?)", txtName.Text.Trim())
        txtName.Text = ""
        txtName.Focus()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lstNames.SelectedIndex >= 0 Then
            ' The delete matches by text, so every row with the selected name goes, duplicates
            ' included; nothing happens when no item is selected.
            Execute("delete from " & tableName & " where " & columnName & "=?", lstNames.SelectedItem.ToString())
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
