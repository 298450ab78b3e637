''' <summary>
''' A user control that wraps a single inner button, btnSQL, and exposes its look and events under
''' SQLButton-prefixed names. Each property setter saves the value in a private field and then
''' copies it onto btnSQL, and each getter returns that field. The handlers re-raise the inner
''' button's focus, mouse and click events as the control's own events, with the control itself as
''' sender. A resize handler keeps the inner button the same width and height as the control. A
''' ComboBox reference can also be stored and read back through SQLButtonQueryMode.
''' </summary>
Public Class SQLButton

#Region "Declaration"
    ''' <summary>
    ''' Each field holds what its property getter returns. Until a setter runs, a field keeps its
    ''' type default (Nothing, an empty Color, zero or False), whatever btnSQL itself is showing.
    ''' </summary>
    Private btnFont As Font
    Private btnFColor As Color
    Private btnBColor As Color
    Private btnBImage As Image
    Private btnBImageLayout As ImageLayout
    Private btnIcon As Image
    Private btnImageAlign As ContentAlignment
    Private btnText As String
    Private btnTextAlign As ContentAlignment
    Private btnFlatAppearance As FlatButtonAppearance
    Private btnFlatStyle As FlatStyle
    Private btnVisible As Boolean
    ''' <summary>
    ''' This is stored and returned only. No code in this class reads it or passes it to btnSQL.
    ''' </summary>
    Private queryMode As ComboBox

    Public Event SQLButtonEnter(ByVal s As Object, ByVal e As EventArgs)
    Public Event SQLButtonLeave(ByVal s As Object, ByVal e As EventArgs)
    Public Event SQLButtonMouseEnter(ByVal s As Object, ByVal e As EventArgs)
    Public Event SQLButtonMouseLeave(ByVal s As Object, ByVal e As EventArgs)
    Public Event SQLButtonMouseDown(ByVal s As Object, ByVal e As EventArgs)
    Public Event SQLButtonClick(ByVal s As Object, ByVal e As EventArgs)
#End Region

#Region "Property"
    Public Property SQLButtonQueryMode() As ComboBox
        Get
            Return queryMode
        End Get
        Set(ByVal value As ComboBox)
            queryMode = value
        End Set
    End Property

    Public Property SQLButtonVisible() As Boolean
        Get
            Return btnVisible
        End Get
        Set(ByVal Value As Boolean)
            btnVisible = Value
            ' This hides only the inner button. The SQLButton control itself stays visible and
            ' keeps its area on the parent.
            btnSQL.Visible = btnVisible
        End Set
    End Property

    Public Property SQLButtonFlatAppearance() As FlatButtonAppearance
        Get
            Return btnFlatAppearance
        End Get
        Set(ByVal Value As FlatButtonAppearance)
            btnFlatAppearance = Value
            ' The five values are copied once, so Value must not be Nothing. Later changes to the
            ' object passed in do not reach btnSQL, even though the getter returns that same
            ' object.
            btnSQL.FlatAppearance.BorderColor = btnFlatAppearance.BorderColor
            btnSQL.FlatAppearance.BorderSize = btnFlatAppearance.BorderSize
            btnSQL.FlatAppearance.CheckedBackColor = btnFlatAppearance.CheckedBackColor
            btnSQL.FlatAppearance.MouseDownBackColor = btnFlatAppearance.MouseDownBackColor
            btnSQL.FlatAppearance.MouseOverBackColor = btnFlatAppearance.MouseOverBackColor
        End Set
    End Property

    Public Property SQLButtonFlatStyle() As FlatStyle
        Get
            Return btnFlatStyle
        End Get
        Set(ByVal Value As FlatStyle)
            btnFlatStyle = Value
            btnSQL.FlatStyle = btnFlatStyle
        End Set
    End Property

    Public Property SQLButtonText() As String
        Get
            Return btnText
        End Get
        Set(ByVal Value As String)
            btnText = Value
            btnSQL.Text = btnText
        End Set
    End Property

    Public Property SQLButtonTextAlign() As ContentAlignment
        Get
            Return btnTextAlign
        End Get
        Set(ByVal Value As ContentAlignment)
            btnTextAlign = Value
            btnSQL.TextAlign = btnTextAlign
        End Set
    End Property

    Public Property SqlButtonImageAlign() As ContentAlignment
        Get
            Return btnImageAlign
        End Get
        Set(ByVal Value As ContentAlignment)
            btnImageAlign = Value
            btnSQL.ImageAlign = btnImageAlign
        End Set
    End Property

    Public Property SQLButtonImage() As Image
        Get
            Return btnIcon
        End Get
        Set(ByVal Value As Image)
            btnIcon = Value
            btnSQL.Image = btnIcon
        End Set
    End Property

    Public Property SQLButtonFont() As Font
        Get
            Return btnFont
        End Get
        Set(ByVal Value As Font)
            btnFont = Value
            btnSQL.Font = btnFont
        End Set
    End Property

    Public Property SQLButtonForeColor() As Color
        Get
            Return btnFColor
        End Get
        Set(ByVal Value As Color)
            btnFColor = Value
            btnSQL.ForeColor = btnFColor
        End Set
    End Property

    Public Property SQLButtonBackColor() As Color
        Get
            Return btnBColor
        End Get
        Set(ByVal Value As Color)
            btnBColor = Value
            btnSQL.BackColor = btnBColor
        End Set
    End Property

    Public Property SQLButtonBackgroundImage() As Image
        Get
            Return btnBImage
        End Get
        Set(ByVal Value As Image)
            btnBImage = Value
            btnSQL.BackgroundImage = btnBImage
        End Set
    End Property

    Public Property SQLButtonBackGroundImageLayout() As ImageLayout
        Get
            Return btnBImageLayout
        End Get
        Set(ByVal Value As ImageLayout)
            btnBImageLayout = Value
            btnSQL.BackgroundImageLayout = btnBImageLayout
        End Set
    End Property
#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Each handler re-raises with Me as sender and EventArgs.Empty. Subscribers therefore see the
    ''' SQLButton rather than btnSQL, and they get no data from the original event arguments.
    ''' </summary>
    Private Sub btnSQL_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles btnSQL.Enter
        RaiseEvent SQLButtonEnter(Me, EventArgs.Empty)
    End Sub

    Private Sub btnSQL_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles btnSQL.Leave
        RaiseEvent SQLButtonLeave(Me, EventArgs.Empty)
    End Sub

    Private Sub btnSQL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSQL.Click
        RaiseEvent SQLButtonClick(Me, EventArgs.Empty)
    End Sub

    Private Sub btnSQL_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles btnSQL.MouseEnter
        RaiseEvent SQLButtonMouseEnter(Me, EventArgs.Empty)
    End Sub

    Private Sub btnSQL_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnSQL.MouseLeave
        RaiseEvent SQLButtonMouseLeave(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' The incoming MouseEventArgs is dropped. Handlers of SQLButtonMouseDown cannot tell which
    ''' mouse button was pressed or where the pointer was.
    ''' </summary>
    Private Sub btnSQL_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnSQL.MouseDown
        RaiseEvent SQLButtonMouseDown(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' This sizes btnSQL to the control but leaves its location alone, so it fills the control only
    ''' while btnSQL sits at the origin. For example, resizing the control to 120 by 30 makes btnSQL
    ''' 120 by 30.
    ''' </summary>
    Private Sub SQLButton_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        btnSQL.Width = Me.Width
        btnSQL.Height = Me.Height
    End Sub
#End Region

End Class
