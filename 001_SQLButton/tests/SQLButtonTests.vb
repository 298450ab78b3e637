Imports System.Reflection
Imports Xunit

''' <summary>
''' The control's jobs: its properties reach the inner button, the inner button's events reach the
''' host with the SQLButton as sender, and the inner button follows the control's size.
''' </summary>
Public Class SQLButtonTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test and disposes it afterwards, so every
    ''' test gets its own host, control and inner button.
    ''' </summary>
    Private ReadOnly host As New Form()
    Private ReadOnly control As New SQLButton.SQLButton()
    Private ReadOnly inner As Button

    Public Sub New()
        host.Controls.Add(control)
        ' Showing the host creates the window handles, and PerformClick raises Click only on a
        ' button that can be selected, which needs it shown.
        host.Show()
        ' Single throws unless the control holds exactly one Button among its direct children, so
        ' every test fails early if that layout changes.
        inner = control.Controls.OfType(Of Button)().Single()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Dispose()
    End Sub

    <Fact>
    Public Sub PropertiesReachTheInnerButton()
        Dim font As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Italic)
        Dim icon As New Bitmap(8, 8)
        Dim background As New Bitmap(4, 4)
        ' FlatButtonAppearance has no public constructor, so one is taken from a throwaway Button
        ' and filled in; the test then expects its values, not the object itself, on the inner
        ' button.
        Dim appearance As FlatButtonAppearance = New Button().FlatAppearance
        appearance.BorderColor = Color.Red
        appearance.BorderSize = 3
        appearance.CheckedBackColor = Color.Green
        appearance.MouseDownBackColor = Color.Blue
        appearance.MouseOverBackColor = Color.Yellow

        control.SQLButtonText = "Run"
        control.SQLButtonTextAlign = ContentAlignment.BottomRight
        control.SqlButtonImageAlign = ContentAlignment.TopLeft
        control.SQLButtonImage = icon
        control.SQLButtonFont = font
        control.SQLButtonForeColor = Color.White
        control.SQLButtonBackColor = Color.SteelBlue
        control.SQLButtonBackgroundImage = background
        control.SQLButtonBackGroundImageLayout = ImageLayout.Stretch
        control.SQLButtonFlatStyle = FlatStyle.Popup
        control.SQLButtonFlatAppearance = appearance
        control.SQLButtonVisible = False

        ' Reference types are checked with Assert.Same, so the control must hand on the very font
        ' and images it was given, not copies.
        Assert.Equal("Run", inner.Text)
        Assert.Equal(ContentAlignment.BottomRight, inner.TextAlign)
        Assert.Equal(ContentAlignment.TopLeft, inner.ImageAlign)
        Assert.Same(icon, inner.Image)
        Assert.Same(font, inner.Font)
        Assert.Equal(Color.White, inner.ForeColor)
        Assert.Equal(Color.SteelBlue, inner.BackColor)
        Assert.Same(background, inner.BackgroundImage)
        Assert.Equal(ImageLayout.Stretch, inner.BackgroundImageLayout)
        Assert.Equal(FlatStyle.Popup, inner.FlatStyle)
        Assert.Equal(Color.Red, inner.FlatAppearance.BorderColor)
        Assert.Equal(3, inner.FlatAppearance.BorderSize)
        Assert.Equal(Color.Green, inner.FlatAppearance.CheckedBackColor)
        Assert.Equal(Color.Blue, inner.FlatAppearance.MouseDownBackColor)
        Assert.Equal(Color.Yellow, inner.FlatAppearance.MouseOverBackColor)
        Assert.False(inner.Visible)
    End Sub

    <Fact>
    Public Sub EventsReachTheHostWithTheControlAsSender()
        Dim senders As New Dictionary(Of String, Object)
        AddHandler control.SQLButtonEnter, Sub(s, e) senders("Enter") = s
        AddHandler control.SQLButtonLeave, Sub(s, e) senders("Leave") = s
        AddHandler control.SQLButtonMouseEnter, Sub(s, e) senders("MouseEnter") = s
        AddHandler control.SQLButtonMouseLeave, Sub(s, e) senders("MouseLeave") = s
        AddHandler control.SQLButtonMouseDown, Sub(s, e) senders("MouseDown") = s
        AddHandler control.SQLButtonClick, Sub(s, e) senders("Click") = s

        ' Raise calls the inner button's protected On* methods, which raise the same events a real
        ' window message would.
        Raise("OnEnter", EventArgs.Empty)
        Raise("OnLeave", EventArgs.Empty)
        Raise("OnMouseEnter", EventArgs.Empty)
        Raise("OnMouseLeave", EventArgs.Empty)
        ' A left-button press with one click at (5, 5) and no wheel movement.
        Raise("OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' Click is raised through the public PerformClick rather than through Raise.
        inner.PerformClick()

        For Each name In {"Enter", "Leave", "MouseEnter", "MouseLeave", "MouseDown", "Click"}
            Assert.True(senders.ContainsKey(name), name & " was not forwarded")
            ' Same demands the SQLButton itself as sender; forwarding the inner button as sender
            ' fails here.
            Assert.Same(control, senders(name))
        Next
    End Sub

    <Fact>
    Public Sub ResizingTheControlResizesTheButton()
        control.Size = New Size(200, 50)

        Assert.Equal(New Size(200, 50), inner.Size)
    End Sub

    ''' <summary>
    ''' Instance with NonPublic finds protected members, and the parameter type list picks the
    ''' overload matching the runtime type of args, for example OnMouseDown(MouseEventArgs); a name
    ''' with no such overload makes GetMethod return Nothing and Invoke throw.
    ''' </summary>
    Private Sub Raise(ByVal method As String, ByVal args As EventArgs)
        GetType(Button).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing,
                                  {args.GetType()}, Nothing).Invoke(inner, {args})
    End Sub
End Class
