Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)
        'This event handler creates a new window.
        'Add a reference to UserAdmin
        Dim newMDIChild As New UserAdmin
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs)
        'Create a new instance of the System.Windows.Forms.OpenFileDialog control
        Dim OpenFileDialog As New System.Windows.Forms.OpenFileDialog
        'Set the initial directory and the Filter property
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Filter entries come in description|pattern pairs. Here there are two: text files and all
        ' files.
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            'Get the selected file from the FileName property of the control
            Dim FileName As String = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

        'Create a new instnace of the SaveFileDialog control
        Dim SaveFileDialog As New System.Windows.Forms.SaveFileDialog()
        'Set the initial directory and the Filter property
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If (SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            'assign the file to the filename property of the control
            Dim FileName As String = SaveFileDialog.FileName

        End If
    End Sub

    ''' <summary>
    ''' Application.Exit closes forms with CloseReason.ApplicationExitCall, so the confirmation in
    ''' FormClosing is skipped.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Exit the application
        Application.Exit()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Carscade all MDI windows
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Arrange all child windows vertically
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Arrange all child windows horizontallly
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Arrange all child windows icon
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    ''' <summary>
    ''' MdiChildren returns an array, so closing forms inside the loop does not disturb the
    ''' iteration. A child that cancels its own FormClosing stays open.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Close all child form of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    Private Sub MDIParent1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user asks for confirmation. Application.Exit,
        ' Application.Restart and Windows shutdown close without asking.
        If e.CloseReason = CloseReason.UserClosing Then
            Dim result As DialogResult
            result = MessageBox.Show( _
            "Abort your application?", "Application In Progress", MessageBoxButtons.YesNo)

            If result = DialogResult.No Then
                e.Cancel = True
            Else
                e.Cancel = False
            End If

            ' End stops the process at once. Remaining FormClosing handlers, Dispose and Finally
            ' blocks do not run.
            If e.Cancel = False Then
                End
            End If
        End If
    End Sub

    ''' <summary>
    ''' Load runs in this order: trial check, user name lookup, MDI background, role label,
    ''' attendance read, then permission read. Each query uses form1TextBoxValue, so it must be set
    ''' before the form is shown.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim check As New SoftwareLocker.TrialMaker("HRMS", Application.StartupPath & "\\hr.reg", Environment.GetFolderPath(Environment.SpecialFolder.System) + "\\" & "hr2.dbf", "Phone: 02 - 5550100" + Environment.NewLine + "Mobile: 050-5550199", 30, 100, "173")

        ' The key is assigned before ShowDialog, whose result decides whether the program runs.
        ' Its 24 bytes are one of the two lengths TripleDES accepts, 16 or 24.
        check.TripleDESKey = New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, _
        10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, _
        21, 22, 23, 24}

        Dim tskResult As SoftwareLocker.TrialMaker.RunTypes = CType(check.ShowDialog(), SoftwareLocker.TrialMaker.RunTypes)

        Dim okToRun As Boolean = True
        ' Only CancelPressed stops the program. GoldenKeyFound and every other result leave
        ' okToRun True.
        If tskResult = SoftwareLocker.TrialMaker.RunTypes.CancelPressed Then
            okToRun = False
        ElseIf tskResult = SoftwareLocker.TrialMaker.RunTypes.GoldenKeyFound Then

        Else

        End If

        ' Application.Exit returns to this method, so the rest of Load still runs after a
        ' cancelled trial dialog. The close it starts carries CloseReason.ApplicationExitCall, so
        ' FormClosing below asks no question.
        If Not okToRun Then
            Application.Exit()
        End If


        ' The Attend lookup below uses this value, so it always reads the row with ID 1, whoever
        ' signed in.
        ID.Text = "1"

        ' OleDbConnection.Open throws if the connection is already open, so a connection left open
        ' elsewhere is closed first.
        If Conn.State = ConnectionState.Open Then
            Conn.Close()

        End If

        Try
            Conn.Open()
            Dim cmd As System.Data.OleDb.OleDbCommand
            ' Code for connection
            cmd = New OleDb.OleDbCommand("select Name from UserC where  User_ID = ?", Conn)
            ' OLE DB parameters are bound by position, not by name. If(tempvalue, "") sends an
            ' empty string when form1TextBoxValue was never set, which matches no user, so the
            ' label keeps its designer text.
            cmd.Parameters.AddWithValue("@User_ID", If(tempvalue, ""))

            Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader
            While reader.Read()
                ' A DBNull Name fails the conversion to String and ends in the Catch below, which
                ' shows the full exception.
                ToolStripStatusLabel2.Text = reader(0)
                ToolStripStatusLabel2.Width = 300
            End While
            ' End of code for reading data from database
            reader.Close()
            Conn.Close()
        Catch ex As System.Exception
            MsgBox(ex.ToString)
        End Try

        Call Button2_Click(Me, EventArgs.Empty)

        Me.LayoutMdi(MdiLayout.Cascade)
        ' Copy the image from the parent to all mdi child
        Dim ctrl As System.Windows.Forms.Control
        ' Only the MdiClient passes the cast. Every other control raises InvalidCastException,
        ' which is ignored. The MdiClient covers the form's own background, so the image has to be
        ' copied to it to show behind child windows.
        For Each ctrl In Me.Controls
            Dim client As System.Windows.Forms.MdiClient
            Try ' Attempt to cast the control to type MdiClient
                client = CType(ctrl, System.Windows.Forms.MdiClient)

                ' Set the BackgroundImage of the MdiClient control.
                client.BackgroundImage = Me.BackgroundImage
            Catch exc As System.InvalidCastException
                ' Catch and ignore the error if casting failed.
            End Try
        Next ctrl


        ' If the Try above failed after Conn.Open, Conn.Close was skipped there. This check closes
        ' it before the next Open.
        If Conn.State = ConnectionState.Open Then
            Conn.Close()

        End If




        ' The role text comes from the Login1 default instance. A role not listed here leaves
        ' ToolStripStatusLabel1 with its designer text.
        If Login1.ComboBox1.SelectedItem = "Admin" Then
            ToolStripStatusLabel1.Text = "ADMINISTRATOR"

        Else
            If Login1.ComboBox1.SelectedItem = "HR" Then
                ToolStripStatusLabel1.Text = "HR MANAGER"
            Else
                If Login1.ComboBox1.SelectedItem = "Employee" Then
                    ToolStripStatusLabel1.Text = "EMPLOYEE"
                Else
                    If Login1.ComboBox1.SelectedItem = "Finance" Then
                        ToolStripStatusLabel1.Text = "FINANCE"
                    Else
                        If Login1.ComboBox1.SelectedItem = "Department_Head" Then
                            ToolStripStatusLabel1.Text = "DEPARTMENT_HEAD"

                        End If
                    End If
                End If
            End If
        End If

        Dim cmds As New OleDb.OleDbCommand
        Dim addval1 As String = "", addval2 As String = ""
        Dim eledit1 As String = "", eledit2 As String = ""
        Dim nursire1 As String = "", nursire2 As String = ""
        Dim docdoc1 As String = "", docdoc2 As String = ""
        Dim appoint1 As String = "", appoint2 As String = ""
        Dim memosend1 As String = "", memosend2 As String = ""
        Dim wizard1 As String = "", wizard2 As String = ""
        Dim ECG1 As String = "", Audiogram1 As String = "", Audio As String = ""
        Dim ECGTra As String = "", ECG2 As String = ""
        Dim inbox As String = "", astup As String = "", acstup As String = "", AudTra As String = ""
        Dim ecgsend As String = "", date9 As String = "", boxfrom As String = "", sentfrom As String = ""
        Dim archive As String = "", archiv2 As String = ""

        Try
            Conn.Open()
            Dim autolog, manulog As String

            autolog = ""
            manulog = ""
            ' GetString throws on DBNull or on a non-text column. That exception is caught here,
            ' and autolog and manulog stay empty.
            Dim sqlcmd As New OleDb.OleDbCommand("select Auto, Manual from Attend where ID=?", Conn)
            sqlcmd.Parameters.AddWithValue("@ID", ID.Text)
            Dim reader As OleDb.OleDbDataReader
            reader = sqlcmd.ExecuteReader
            While reader.Read
                autolog = reader.GetString(0)
                manulog = reader.GetString(1)

            End While
            reader.Close()
            Conn.Close()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            Conn.Close()

        End Try

        ' Code for connection
        Conn.Open()
        ' Columns are read back by position at 267-293, indices 0 to 26. Inserting, removing or
        ' reordering a column here shifts every assignment below. The local names do not follow
        ' the column names.
        cmds = New OleDb.OleDbCommand("select User_Creation,User_Authentication,Permission_Setting,New_Settings,Leave_Application, Leave_Processing, Document_Application, Document_Processing, Loan_Application, Loan_Processing, Memos,Post_Vacancy,Job_Process,Final_Settlement,Change_Password,Salary_Processing,Salary_Advance,Telephone_Deduction,Time_Sheet, User_Report, Salary_Advance_Report, Loan_Report, Telephone_Deduction_Report, Salary_Report, Salary_Slip, Salary_Search, Bank_Transaction  from permission where User_ID = ?", Conn)
        cmds.Parameters.AddWithValue("@User_ID", If(tempvalue, ""))
        Dim reader1 As OleDb.OleDbDataReader = cmds.ExecuteReader
        Try


            ' With several matching rows the last one wins. With none, every flag keeps its empty
            ' string.
            While reader1.Read()
                addval1 = reader1.GetString(0)
                addval2 = reader1.GetString(1)
                eledit1 = reader1.GetString(2)
                eledit2 = reader1.GetString(3)
                nursire1 = reader1.GetString(4)
                nursire2 = reader1.GetString(5)
                docdoc1 = reader1.GetString(6)
                docdoc2 = reader1.GetString(7)
                appoint1 = reader1.GetString(8)
                appoint2 = reader1.GetString(9)
                memosend1 = reader1.GetString(10)
                memosend2 = reader1.GetString(11)
                wizard1 = reader1.GetString(12)
                wizard2 = reader1.GetString(13)
                ECG1 = reader1.GetString(14)
                Audiogram1 = reader1.GetString(15)
                Audio = reader1.GetString(16)
                ECGTra = reader1.GetString(17)
                inbox = reader1.GetString(18)
                astup = reader1.GetString(19)
                acstup = reader1.GetString(20)
                AudTra = reader1.GetString(21)
                ecgsend = reader1.GetString(22)
                date9 = reader1.GetString(23)
                boxfrom = reader1.GetString(24)
                sentfrom = reader1.GetString(25)
                archive = reader1.GetString(26)
            End While

        Finally
            reader1.Close()

            ' The command is disposed here. The reader was already closed above.
            cmds.Dispose()

            Conn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Date.Today carries the local date with the time set to midnight.
    ''' </summary>
    Public Function getdate() As Date
        getdate = Date.Today
    End Function
    ' working with textboxes in form2
    ''' <summary>
    ''' Holds the signed-in user's id. Load uses it as User_ID and Employee_Id, and many menu
    ''' handlers pass it on to their child forms.
    ''' </summary>
    Public Property form1TextBoxValue() As String
        Get
            Return tempvalue
        End Get
        Set(ByVal value As String)
            tempvalue = value
        End Set

    End Property

    Private Sub UserCreationToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UserAuthenticationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Add a reference to UserAdmin
        Dim newMDIChild As New UserAdmin
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub PermissionSettingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Permission
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New CRAETEPASS
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub DocumentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Document
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub DepartmentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Department1
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ProfessionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Profession1
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub EmployeeRequestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New EmployeeRequest
        ' Forms opened without this assignment do not receive the user id.
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub HODRequestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New EmployeeRequest
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ProcessRequestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New AdminDocument
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub LeaveRequestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Leave_Requests
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub HRRequestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New EmployeeRequest
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ProcessRequestToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New IssueDocuments
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub LeaveRequestToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New HR_Leave
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ProcessRequestToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New ManagerDoc
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub PostVacanciesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New AdminPost
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub JobProcessingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New HRPost
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub FinalSettlementToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New FinalSet
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Exit the application
        Application.Exit()
    End Sub

    Private Sub NewSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmployeeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HODToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub ManagerToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ProcessRequestToolStripMenuItem2_Click_1(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New ManagerDoc
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub BankDetailsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Bank1
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub SalaryProcessingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New SalaryProcessing
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub LoanToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub SalaryAdvanceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New SalaryAdvance
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub TelephoneDeductionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New TelephoneDedut
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub LoanToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New LoanApllication
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub TimeSheetToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New TimeSheet
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub DutyResumeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New DutyRes
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    ''' <summary>
    ''' Login1 is shown without closing or hiding this window, so both stay open.
    ''' </summary>
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)

        Login1.Show()
    End Sub

    Private Sub UserToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New UserReport
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub SalaryAdvanceReportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New SalAdvRep
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub LoanReportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Lonreo
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub TelephoneDeductionReportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New TelphoneReport
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub SalaryReportToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New SalaryReport
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub SalarySlipToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New PaySlipRe
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub SalarySearchToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New SalaryProcessing
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub BanToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New bankTra
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newMDIChild As New Emply_Search
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ProcessLoanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newMDIChild As New LoanHOD
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ProcessLoanToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New LoanManager
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ProcessLoanToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New LoanApllication
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub UserCreationToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New User
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub UserSearchToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Emply_Search
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub QualificationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newMDIChild As New Qualification
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newMDIChild As New Register
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click

    End Sub

    Private Sub LeaveApplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LeaveProcessingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DocumentApplicationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DocumentProcessingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MemosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim newMDIChild As New LoanApllication
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub LeaveApplicationToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New LEAVEApplication
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub LeaveProcessingToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New LeavePross
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub DocumentApplicationToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim newMDIChild As New DocApp
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub DocumentProcessingToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New DocISSUE
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub LoanApplicationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Loan_Application
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    Private Sub MemosToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim newMDIChild As New Memos
        newMDIChild.form1TextBoxValue = tempvalue
        'Specify that 'Me', the MDIParent1 instance, is the MDI parent.
        newMDIChild.MdiParent = Me

        'Display the new form.
        newMDIChild.Show()
    End Sub

    ''' <summary>
    ''' Application.Restart closes every form and starts a new instance, so the trial check and Load
    ''' run again.
    ''' </summary>
    Private Sub LogOFFToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Application.Restart()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click

    End Sub

    ''' <summary>
    ''' The first tick fires at the designer interval. After a successful check the timer repeats
    ''' every 60000 ms, which is one minute. A failed check leaves the interval unchanged.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer4.Tick
        Dim reader As System.Data.OleDb.OleDbDataReader = Nothing
        Try
            Dim invalidUserForm As New ClassLibrary1.Class1
            ' Doubling single quotes keeps the id inside the SQL literal. For example, a'b is sent
            ' as 'a''b'.
            reader = invalidUserForm.getData("select Id from TrainingDetails where Status = 'Not Confirmed' and Employee_Id = '" & Replace(tempvalue, "'", "''") & "'")
            ' A notice opens on every tick while any TrainingDetails row for this user is 'Not
            ' Confirmed', so it repeats each minute until the status changes.
            If reader.HasRows Then
                Dim window As New TestNotifyWindow.NotifyWindow("You have unreaded messages in your Inbox." & Environment.NewLine & "Please Confirm That.          ")
                AddHandler window.TextClicked, AddressOf textClick
                ' Width and height of the notice, in pixels.
                window.SetDimensions(230, 110)
                window.Notify()
            End If
            Timer4.Interval = 60000

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If reader IsNot Nothing Then reader.Close()
            ' Class1.conn is shared, so closing it here affects any other user of that connection.
            ClassLibrary1.Class1.conn.Close()

        End Try
    End Sub
End Class
