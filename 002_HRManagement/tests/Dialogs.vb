Imports System.Reflection

''' <summary>
''' Test helper: answers the modal windows that a form opens while a test drives it. A message box
''' is closed with Answer and its text recorded; any other modal window (the trial dialog) has its
''' button named ClickButton clicked, as a user would. It works through a timer of the test's own
''' thread, which ticks inside the modal window's message loop.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Private WithEvents timer As New Timer With {.Interval = 30}
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Public ClickButton As String = "btnTrial"

    Public Sub New()
        timer.Start()
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                If f.Visible AndAlso f.DialogResult = DialogResult.None Then
                    Messages.Add(MessageText(f))
                    f.DialogResult = Answer
                End If
            ElseIf f.Modal AndAlso f.Visible Then
                Dim found = f.Controls.Find(ClickButton, True)
                If found.Length > 0 Then CType(found(0), Button).PerformClick()
            End If
        Next
    End Sub

    ' Mono's message box keeps its text in a private field.
    Private Shared Function MessageText(ByVal f As Form) As String
        For Each fi In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) AndAlso fi.Name.Contains("text") Then Return CStr(fi.GetValue(f))
        Next
        Return f.Text
    End Function

    ''' <summary>Lets the test thread's message loop run for a while (timers, shown forms).</summary>
    Public Shared Sub Pump(ByVal milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class
