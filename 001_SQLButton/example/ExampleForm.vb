''' <summary>
''' Example host of the SQLButton control: one styled button, a label counting its clicks and a
''' label that follows the mouse entering and leaving it.
''' </summary>
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to the button's SQLButtonClick,
    ''' SQLButtonMouseEnter and SQLButtonMouseLeave events.
    ''' </summary>
    Private WithEvents sqlButton1 As New SQLButton.SQLButton()
    Private lblClicks As New Label()
    Private lblMouse As New Label()
    ''' <summary>
    ''' Number of SQLButtonClick events since the form was built; it starts at 0, matching the
    ''' initial "Clicks: 0" label.
    ''' </summary>
    Private clicks As Integer

    Public Sub New()
        Text = "SQLButton example"
        ClientSize = New Size(300, 160)

        sqlButton1.Location = New Point(20, 20)
        sqlButton1.Size = New Size(160, 40)
        sqlButton1.SQLButtonText = "Run query"
        sqlButton1.SQLButtonFont = New Font(FontFamily.GenericSansSerif, 11, FontStyle.Bold)
        sqlButton1.SQLButtonBackColor = Color.SteelBlue
        sqlButton1.SQLButtonForeColor = Color.White
        sqlButton1.SQLButtonFlatStyle = FlatStyle.Flat

        lblClicks.Location = New Point(20, 80)
        lblClicks.AutoSize = True
        lblClicks.Text = "Clicks: 0"
        lblMouse.Location = New Point(20, 110)
        lblMouse.AutoSize = True
        lblMouse.Text = "Mouse: outside"

        Controls.Add(sqlButton1)
        Controls.Add(lblClicks)
        Controls.Add(lblMouse)
    End Sub

    ''' <summary>
    ''' The &amp; operator turns the count into text, so the third click shows "Clicks: 3" and
    ''' titles the window "SQLButton example - 3 click(s)".
    ''' </summary>
    Private Sub sqlButton1_SQLButtonClick(ByVal s As Object, ByVal e As EventArgs) Handles sqlButton1.SQLButtonClick
        clicks += 1
        lblClicks.Text = "Clicks: " & clicks
        Text = "SQLButton example - " & clicks & " click(s)"
    End Sub

    Private Sub sqlButton1_SQLButtonMouseEnter(ByVal s As Object, ByVal e As EventArgs) Handles sqlButton1.SQLButtonMouseEnter
        lblMouse.Text = "Mouse: over the button"
    End Sub

    ''' <summary>
    ''' Sets the same text the label starts with, so leaving the button returns it to its initial
    ''' state.
    ''' </summary>
    Private Sub sqlButton1_SQLButtonMouseLeave(ByVal s As Object, ByVal e As EventArgs) Handles sqlButton1.SQLButtonMouseLeave
        lblMouse.Text = "Mouse: outside"
    End Sub
End Class
