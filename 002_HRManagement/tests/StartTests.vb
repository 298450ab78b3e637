Imports System.Reflection

Public Class StartTests

    ''' <summary>
    ''' True while any MDIParent1 is open, which only a successful login should bring about.
    ''' </summary>
    Private Shared Function MainWindowOpen() As Boolean
        Return Application.OpenForms.OfType(Of HRManagement.MDIParent1)().Any()
    End Function

    <Fact>
    Public Sub WrongLoginIsRefused()
        Using dlg As New Dialogs, f As New HRManagement.Login1
            f.Show()
            f.TextBox1.Text = "admin"
            f.TextBox2.Text = "T_start_wrong"
            f.ComboBox1.SelectedItem = "Admin"
            ' The password is not the one for admin, so the login must fail with a single message.
            f.Button1.PerformClick()
            Assert.Equal({"Invalid User ID or Password"}, dlg.Messages.ToArray())
            Assert.False(MainWindowOpen())
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreRefused()
        Using dlg As New Dialogs, f As New HRManagement.Login1
            f.Show()
            ' Each click fills one more field, going from no id to no password to no user type.
            ' Each click gives one message, in that order.
            f.Button1.PerformClick()
            f.TextBox1.Text = "admin"
            f.Button1.PerformClick()
            f.TextBox2.Text = "admin"
            f.Button1.PerformClick()
            Assert.Equal({"Please Enter User ID", "Please Enter Password", "Please Select User Type"}, dlg.Messages.ToArray())
            Assert.False(MainWindowOpen())
        End Using
    End Sub

    ' The main window runs the trial check in its Load, so it is opened once for all its checks.
    ' The account it logs in with is added through User Authentication.
    <Fact>
    Public Sub RightLoginOpensMainWindow()
        ' This query is run twice below to see whether each way of confirming wrote Confirmed.
        Const sqlStatus = "select Status from TrainingDetails where Employee_Id = 'T_start_1'"
        Db.Exec("insert into UserC (User_ID, Name) values ('T_start_1', 'T Start User')")
        Using accounts As New HRManagement.UserAdmin
            accounts.Show()
            accounts.cmbUserID.Text = "T_start_1"
            accounts.cmbUserType.SelectedItem = "Admin"
            accounts.txtPassword.Text = "T_start_pw"
            ' The account is added through UserAdmin. Cleanup removes its row from Admin1.
            accounts.btnAdd.PerformClick()
        End Using
        ' A Not Confirmed training for this user is what the notice and the panel's Confirm button
        ' act on.
        Db.Exec("insert into TrainingDetails (Id, Employee_Id, Status) values ('T_start_1', 'T_start_1', 'Not Confirmed')")
        ' The default Login1 instance is used here, and it is disposed in Finally.
        Dim login = HRManagement.My.Forms.Login1
        Dim mdi As HRManagement.MDIParent1 = Nothing
        Try
            Using dlg As New Dialogs
                login.Show()
                login.TextBox1.Text = "T_start_1"
                login.TextBox2.Text = "T_start_pw"
                login.ComboBox1.SelectedItem = "Admin"
                login.Button1.PerformClick()
                ' Single fails the test if login opened no main window or more than one.
                mdi = Application.OpenForms.OfType(Of HRManagement.MDIParent1)().Single()
                Assert.False(login.Visible)
                Assert.Equal("ADMINISTRATOR", mdi.ToolStripStatusLabel1.Text)
                Assert.Equal("T Start User", mdi.ToolStripStatusLabel2.Text)

                ' Menus open their screens inside the main window, or name the full version once.
                mdi.ToolStripMenuItem2.PerformClick()
                Assert.IsType(Of HRManagement.User)(mdi.ActiveMdiChild)
                ' Leave Request opens no screen and only gives the full-version message.
                mdi.LeaveRequestToolStripMenuItem.PerformClick()
                Assert.Equal({"This feature is available only in full version"}, dlg.Messages.ToArray())

                ' Timer4's first check shows the notice; clicking its text confirms the training.
                Dialogs.Pump(7000)
                ' After waiting 7000 ms for Timer4, exactly one form named frmNotify must be open.
                Dim notice = Application.OpenForms.Cast(Of Form)().Single(Function(x) x.Name = "frmNotify")
                Dim text = notice.Controls.Find("lblText", True)(0)
                ' Control.OnClick is protected, so it is invoked through reflection to click the
                ' label, which has no PerformClick.
                GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(text, {EventArgs.Empty})
                Assert.Equal("Confirmed", Db.Scalar(sqlStatus))

                ' The panel's Confirm button confirms it too and moves the panel down.
                Db.Exec("update TrainingDetails set Status = 'Not Confirmed' where Employee_Id = 'T_start_1'")
                ' The status was reset just before this, so the button's own effect is what the
                ' next check sees.
                Dim y = mdi.Panel1.Top
                mdi.Button1.PerformClick()
                Assert.Equal("Confirmed", Db.Scalar(sqlStatus))
                Assert.Equal(y + 170, mdi.Panel1.Top)

                ' Closing by the user asks first; No keeps the window.
                dlg.Messages.Clear()
                ' No is given as the answer to the close question, so Close is cancelled and the
                ' window stays visible.
                dlg.Answer = DialogResult.No
                mdi.Close()
                Assert.Equal({"Abort your application?"}, dlg.Messages.ToArray())
                Assert.True(mdi.Visible)
            End Using
        Finally
            ' mdi stays Nothing when the login failed before the main window was found, so it is
            ' disposed only when set.
            If mdi IsNot Nothing Then mdi.Dispose()
            login.Dispose()
            Db.Exec("delete from TrainingDetails where Employee_Id = 'T_start_1'")
            Db.Exec("delete from UserC where User_ID = 'T_start_1'")
            Db.Exec("delete from Admin1 where User_ID = 'T_start_1'")
        End Try
    End Sub

End Class
