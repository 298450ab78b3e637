' Stand-in for SoftwareLocker.TrialMaker (a trial-licence dialog from an outside DLL).
' It really counts the trial: the first-run date and the number of runs used are kept,
' TripleDES-encrypted with the caller's key, in both files the caller names. The dialog shows
' the days and runs left; "Trial" counts a run (only while days and runs are left), "Cancel"
' returns CancelPressed. There is no registration and nothing that passes the trial.

Imports System.Drawing
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Windows.Forms

Namespace Global.SoftwareLocker

    Public Class TrialMaker

        Public Enum RunTypes
            Trial
            Full
            Expired
            UnKnown
            CancelPressed
            GoldenKeyFound
        End Enum

        Private mAppName As String
        Private mRegFilePath As String
        Private mHiddenFilePath As String
        Private mContactText As String
        Private mTrialDays As Integer
        Private mTrialRuns As Integer
        Private mIdentifier As String
        Private mKey As Byte()

        ' The trial record: the first-run date and the number of runs used.
        Private mFirstDate As Date
        Private mRunsUsed As Integer
        Private mResult As RunTypes

        Public Sub New(ByVal appName As String, ByVal regFilePath As String, ByVal hiddenFilePath As String, ByVal contactText As String, ByVal trialDays As Integer, ByVal trialRuns As Integer, ByVal identifier As String)
            mAppName = appName
            mRegFilePath = regFilePath
            mHiddenFilePath = hiddenFilePath
            mContactText = contactText
            mTrialDays = trialDays
            mTrialRuns = trialRuns
            mIdentifier = identifier
        End Sub

        Public Property TripleDESKey() As Byte()
            Get
                Return mKey
            End Get
            Set(ByVal value As Byte())
                mKey = value
            End Set
        End Property

        Public Function ShowDialog() As RunTypes
            LoadRecord()
            ' Both files get the record, so removing one of them does not reset the trial.
            SaveRecord()

            Dim daysLeft As Integer = Math.Min(mTrialDays, mTrialDays - (Date.Today - mFirstDate.Date).Days)
            If daysLeft < 0 Then daysLeft = 0
            Dim runsLeft As Integer = mTrialRuns - mRunsUsed
            If runsLeft < 0 Then runsLeft = 0
            Dim inForce As Boolean = daysLeft > 0 And runsLeft > 0

            Dim frm As New Form
            frm.Name = "frmTrial"
            frm.Text = mAppName
            frm.FormBorderStyle = FormBorderStyle.FixedDialog
            frm.MaximizeBox = False
            frm.MinimizeBox = False
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ClientSize = New Size(360, 220)

            Dim lblInfo As New Label
            lblInfo.Name = "lblInfo"
            lblInfo.Location = New Point(12, 12)
            lblInfo.Size = New Size(336, 120)
            lblInfo.Text = "This is a trial version of " & mAppName & "." & Environment.NewLine & _
                "Days left: " & daysLeft & Environment.NewLine & _
                "Runs left: " & runsLeft & Environment.NewLine & Environment.NewLine & _
                mContactText
            frm.Controls.Add(lblInfo)

            Dim lblExpired As New Label
            lblExpired.Name = "lblExpired"
            lblExpired.Location = New Point(12, 140)
            lblExpired.Size = New Size(336, 20)
            lblExpired.ForeColor = Color.Red
            lblExpired.Text = "The trial period has expired."
            lblExpired.Visible = Not inForce
            frm.Controls.Add(lblExpired)

            Dim btnTrial As New Button
            btnTrial.Name = "btnTrial"
            btnTrial.Text = "Trial"
            btnTrial.Location = New Point(180, 180)
            btnTrial.Size = New Size(80, 28)
            btnTrial.Enabled = inForce
            AddHandler btnTrial.Click, AddressOf btnTrial_Click
            frm.Controls.Add(btnTrial)

            Dim btnCancel As New Button
            btnCancel.Name = "btnCancel"
            btnCancel.Text = "Cancel"
            btnCancel.Location = New Point(268, 180)
            btnCancel.Size = New Size(80, 28)
            btnCancel.DialogResult = DialogResult.Cancel
            frm.Controls.Add(btnCancel)
            frm.CancelButton = btnCancel

            mResult = RunTypes.CancelPressed
            frm.ShowDialog()
            frm.Dispose()
            Return mResult
        End Function

        Private Sub btnTrial_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim btn As Button = CType(sender, Button)
            If Not btn.Enabled Then Return
            btn.Enabled = False
            mRunsUsed = mRunsUsed + 1
            SaveRecord()
            mResult = RunTypes.Trial
            btn.FindForm().DialogResult = DialogResult.OK
        End Sub

        ' Reads both files; the record with more runs used and the earlier first date wins.
        ' With no valid record the trial starts today with no runs used.
        Private Sub LoadRecord()
            mFirstDate = Date.Today
            mRunsUsed = 0
            For Each path As String In New String() {mRegFilePath, mHiddenFilePath}
                Dim record As String() = ReadRecord(path)
                If record IsNot Nothing Then
                    Dim firstDate As New Date(CLng(record(1)))
                    Dim runsUsed As Integer = CInt(record(2))
                    If firstDate < mFirstDate Then mFirstDate = firstDate
                    If runsUsed > mRunsUsed Then mRunsUsed = runsUsed
                End If
            Next
        End Sub

        Private Sub SaveRecord()
            Dim plain As String = mIdentifier & "|" & mFirstDate.Ticks & "|" & mRunsUsed
            Dim data As Byte() = Transform(Encoding.UTF8.GetBytes(plain), True)
            For Each path As String In New String() {mRegFilePath, mHiddenFilePath}
                Try
                    File.WriteAllBytes(LocalPath(path), data)
                Catch ex As IOException
                    ' A file that cannot be written (e.g. no rights) leaves the other one in force.
                Catch ex As UnauthorizedAccessException
                End Try
            Next
        End Sub

        ' Returns {identifier, first date ticks, runs used}, or Nothing if the file is missing
        ' or does not hold a record made with this key and identifier.
        Private Function ReadRecord(ByVal path As String) As String()
            Try
                Dim data As Byte() = File.ReadAllBytes(LocalPath(path))
                Dim parts As String() = Encoding.UTF8.GetString(Transform(data, False)).Split("|"c)
                If parts.Length = 3 AndAlso parts(0) = mIdentifier AndAlso IsNumeric(parts(1)) AndAlso IsNumeric(parts(2)) Then
                    Return parts
                End If
            Catch ex As Exception
            End Try
            Return Nothing
        End Function

        ' The caller's paths are written with backslashes, doubled ("\\hr2.dbf"); on Linux they
        ' become single '/' (Mono takes a leading "//" for a network share).
        Private Function LocalPath(ByVal path As String) As String
            Dim sep As Char = System.IO.Path.DirectorySeparatorChar
            Dim p As String = path.Replace("\"c, sep)
            Do While p.Contains(sep & sep)
                p = p.Replace(sep & sep, sep)
            Loop
            Return p
        End Function

        ' TripleDES (CBC) with the caller's key; the IV is the first 8 bytes of the key.
        Private Function Transform(ByVal data As Byte(), ByVal encrypt As Boolean) As Byte()
            Dim iv(7) As Byte
            Array.Copy(mKey, iv, 8)
            Using des As New TripleDESCryptoServiceProvider
                des.Key = mKey
                des.IV = iv
                Dim t As ICryptoTransform
                If encrypt Then
                    t = des.CreateEncryptor()
                Else
                    t = des.CreateDecryptor()
                End If
                Return t.TransformFinalBlock(data, 0, data.Length)
            End Using
        End Function

    End Class

End Namespace
