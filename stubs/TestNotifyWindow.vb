' Stand-in for TestNotifyWindow.NotifyWindow (a popup notifier from an outside DLL).
' Notify() shows a small topmost borderless window near the bottom-right of the screen's
' working area with the text; clicking the text raises TextClicked and closes the window.

Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.TestNotifyWindow

    Public Class NotifyWindow

        Public Event TextClicked As EventHandler

        Private mText As String
        Private mWidth As Integer = 200
        Private mHeight As Integer = 100
        Private mForm As Form

        Public Sub New(ByVal text As String)
            mText = text
        End Sub

        Public Sub SetDimensions(ByVal width As Integer, ByVal height As Integer)
            mWidth = width
            mHeight = height
        End Sub

        Public Sub Notify()
            mForm = New Form
            mForm.Name = "frmNotify"
            mForm.Text = ""
            mForm.FormBorderStyle = FormBorderStyle.None
            mForm.ShowInTaskbar = False
            mForm.TopMost = True
            mForm.StartPosition = FormStartPosition.Manual
            mForm.BackColor = Color.LightYellow
            mForm.Size = New Size(mWidth, mHeight)
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            mForm.Location = New Point(area.Right - mWidth - 8, area.Bottom - mHeight - 8)

            Dim lblText As New Label
            lblText.Name = "lblText"
            lblText.Text = mText
            lblText.Dock = DockStyle.Fill
            lblText.TextAlign = ContentAlignment.MiddleCenter
            lblText.BorderStyle = BorderStyle.FixedSingle
            lblText.Cursor = Cursors.Hand
            AddHandler lblText.Click, AddressOf lblText_Click
            mForm.Controls.Add(lblText)

            mForm.Show()
        End Sub

        Private Sub lblText_Click(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent TextClicked(Me, EventArgs.Empty)
            mForm.Close()
        End Sub

    End Class

End Namespace
