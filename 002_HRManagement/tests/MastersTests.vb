Imports System.IO

Public Class MastersTests

    ''' <summary>
    ''' The one name or ID every test here writes and then deletes.
    ''' </summary>
    Private Const Id As String = "T_masters_1"

    <Fact>
    Public Sub ListFormsAddAndDeleteAName()
        ' forms and places are parallel: entry i pairs a ListMaster screen with the "table.column"
        ' where it stores names.
        Dim forms As HRManagement.ListMaster() = {New HRManagement.Document, New HRManagement.Department1,
            New HRManagement.Profession1, New HRManagement.Bank1, New HRManagement.Qualification,
            New HRManagement.Branch1, New HRManagement.frmExpence}
        Dim places = {"Document.Document", "Department.Department", "Prof.Profession", "BankMaster.BankName",
            "Qualification.Qualification", "B_Name.Branch", "CosExpences.Expences"}
        For i = 0 To forms.Length - 1
            Dim p = places(i).Split("."c)
            ' Table and column come from the fixed list above; only Id is bound as a parameter.
            Dim count = "select count(*) from " & p(0) & " where " & p(1) & "=?"
            ' Each form is disposed after its own round, and Finally removes Id even when an
            ' assertion fails.
            Using dlg As New Dialogs, f = forms(i)
                Try
                    f.Show()
                    f.txtName.Text = Id
                    f.btnAdd.PerformClick()
                    Assert.Equal(1, CInt(Db.Scalar(count, Id)))
                    ' Delete acts on the selected list item and must also drop the name from the
                    ' list.
                    f.lstNames.SelectedItem = Id
                    f.btnDelete.PerformClick()
                    Assert.Equal(0, CInt(Db.Scalar(count, Id)))
                    Assert.DoesNotContain(Id, f.lstNames.Items.Cast(Of Object).Select(Function(x) x.ToString()))
                    Assert.Empty(dlg.Messages)
                Finally
                    Db.Exec("delete from " & p(0) & " where " & p(1) & "=?", Id)
                End Try
            End Using
        Next
    End Sub

    <Fact>
    Public Sub EmptyNameIsRefused()
        Using dlg As New Dialogs, f As New HRManagement.Department1
            f.Show()
            ' Two spaces are treated as empty and give only this prompt.
            f.txtName.Text = "  "
            f.btnAdd.PerformClick()
            Assert.Equal({"Please Enter Department"}, dlg.Messages.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AddedNamesAppearInTheUserForm()
        Try
            ' A department and an expense are added through their screens. A User form opened
            ' afterwards must offer both, in ComboBox3 and CheckedListBox1, so it reads them when
            ' it loads.
            Using dlg As New Dialogs, d As New HRManagement.Department1, x As New HRManagement.frmExpence
                d.Show()
                d.txtName.Text = Id
                d.btnAdd.PerformClick()
                x.Show()
                x.txtName.Text = Id
                x.btnAdd.PerformClick()
                Using u As New HRManagement.User
                    u.Show()
                    Assert.Contains(Id, u.ComboBox3.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                    Assert.Contains(Id, u.CheckedListBox1.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                End Using
            End Using
        Finally
            Db.Exec("delete from Department where Department=?", Id)
            Db.Exec("delete from CosExpences where Expences=?", Id)
        End Try
    End Sub

    <Fact>
    Public Sub UserAdminAddsRefusesATakenIdAndDeletes()
        Using dlg As New Dialogs, f As New HRManagement.UserAdmin
            Try
                f.Show()
                f.cmbUserID.Text = Id
                f.cmbUserType.SelectedItem = "HR"
                f.txtPassword.Text = "pw1"
                f.btnAdd.PerformClick()
                Dim row = Db.Rows("select User_Type, Password from Admin1 where User_ID=?", Id).Rows(0)
                Assert.Equal({"HR", "pw1"}, {row(0), row(1)})
                ' A second Add with the same ID is refused, and the stored type and password stay
                ' HR and pw1.
                f.cmbUserID.Text = Id
                f.cmbUserType.SelectedItem = "Admin"
                f.txtPassword.Text = "pw2"
                f.btnAdd.PerformClick()
                Assert.Equal({"User ID Already Exists"}, dlg.Messages.ToArray())
                Assert.Equal("pw1", Db.Scalar("select Password from Admin1 where User_ID=?", Id))
                Dim r = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells(0).Value) = Id)
                ' Delete acts on the grid's current row, the one whose first cell is Id.
                f.DataGridView1.CurrentCell = r.Cells(0)
                f.btnDelete.PerformClick()
                Assert.Null(Db.Scalar("select User_ID from Admin1 where User_ID=?", Id))
            Finally
                Db.Exec("delete from Admin1 where User_ID=?", Id)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PasswordChangesOnlyWithTheRightOldPassword()
        ' Order of checks: a wrong old password is refused, then a correct one with a mismatched
        ' confirmation. The password stays "old" until both match, and the three messages arrive
        ' in that order.
        Db.Exec("insert into Admin1 (User_Type, User_ID, Password) values (?,?,?)", "HR", Id, "old")
        Using dlg As New Dialogs, f As New HRManagement.CRAETEPASS
            Try
                f.Show()
                f.txtUserID.Text = Id
                f.txtOldPass.Text = "wrong"
                f.txtNewPass.Text = "new1"
                f.txtConfirm.Text = "new1"
                f.btnChange.PerformClick()
                f.txtOldPass.Text = "old"
                f.txtConfirm.Text = "new2"
                f.btnChange.PerformClick()
                Assert.Equal("old", Db.Scalar("select Password from Admin1 where User_ID=?", Id))
                f.txtConfirm.Text = "new1"
                f.btnChange.PerformClick()
                Assert.Equal({"Old Password Is Wrong", "New Password And Confirm Password Do Not Match", "Password Changed"}, dlg.Messages.ToArray())
                Assert.Equal("new1", Db.Scalar("select Password from Admin1 where User_ID=?", Id))
            Finally
                Db.Exec("delete from Admin1 where User_ID=?", Id)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AttendanceModeSurvivesReopening()
        ' Saves row 1's mode so Finally can put it back.
        Dim saved = Db.Rows("select Auto, Manual from Attend where ID=1").Rows(0)
        Try
            ' Starting from Auto = '1', switching to Manual and saving stores '0' and '1', and a
            ' new form opens with Manual checked.
            Db.Exec("update Attend set Auto='1', Manual='0' where ID=1")
            Using dlg As New Dialogs
                Using f As New HRManagement.Attendance_Setting
                    f.Show()
                    Assert.True(f.rdoAuto.Checked)
                    f.rdoManual.Checked = True
                    f.btnSave.PerformClick()
                End Using
                Using f As New HRManagement.Attendance_Setting
                    f.Show()
                    Assert.Equal({False, True}, {f.rdoAuto.Checked, f.rdoManual.Checked})
                End Using
            End Using
            Dim row = Db.Rows("select Auto, Manual from Attend where ID=1").Rows(0)
            Assert.Equal({"0", "1"}, {row(0), row(1)})
        Finally
            Db.Exec("update Attend set Auto=?, Manual=? where ID=1", saved(0), saved(1))
        End Try
    End Sub

    <Fact>
    Public Sub CompanyNameAndLogoSurviveReopening()
        ' Snapshots of both tables, restored in Finally together with the Id column.
        Dim names = Db.Rows("select Id, CompanyName from company")
        Dim logos = Db.Rows("select image from companyLogo")
        Dim png As New MemoryStream
        ' A 4 × 4 PNG built in memory gives the form a valid logo to load.
        Using b As New Bitmap(4, 4)
            b.Save(png, Imaging.ImageFormat.Png)
        End Using
        Try
            Db.Exec("delete from companyLogo")
            Db.Exec("insert into companyLogo (image) values (?)", png.ToArray())
            Using dlg As New Dialogs
                Using f As New HRManagement.frmCompany
                    f.Show()
                    f.txtCompany.Text = Id
                    ' Saving without browsing writes back the logo bytes loaded from the table.
                    f.btnSave.PerformClick()
                End Using
                Using f As New HRManagement.frmCompany
                    f.Show()
                    Assert.Equal(Id, f.txtCompany.Text)
                    Assert.NotNull(f.PictureBox1.Image)
                End Using
            End Using
            ' Save leaves one company row and the logo byte for byte equal to the PNG.
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from company")))
            Assert.Equal(png.ToArray(), Db.Scalar("select image from companyLogo"))
        Finally
            Db.Exec("delete from company")
            Db.Exec("delete from companyLogo")
            For Each r As DataRow In names.Rows
                Db.Exec("insert into company (Id, CompanyName) values (?,?)", r(0), r(1))
            Next
            For Each r As DataRow In logos.Rows
                Db.Exec("insert into companyLogo (image) values (?)", r(0))
            Next
        End Try
    End Sub

End Class
