' Stand-in for the maker's dragonGB button control library, which can't be had here: a button that
' paints a two-colour gradient, an image and its text, with only the members that frmMain uses.
' A mouse click raises Click, as on any control.

Namespace dragonGB

    Public Class dragonGB
        Inherits Control

        Public Enum States
            Idle
            Normal
            [Static]
        End Enum

        Private _buttonText As String = String.Empty
        Private _buttonFont As Font = Control.DefaultFont
        Private _buttonTextAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private _buttonImage As Image
        Private _buttonImageAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private _buttonGradientColor1 As Color = Color.WhiteSmoke
        Private _buttonGradientColor2 As Color = Color.LightGray
        Private _pressed As Boolean

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or _
                     ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property ButtonState() As States = States.Normal

        ''' <summary>
        ''' While True, pressing the button does not change how it looks.
        ''' </summary>
        Public Property ButtonStateLock() As Boolean

        Public Property ButtonText() As String
            Get
                Return _buttonText
            End Get
            Set(ByVal value As String)
                _buttonText = value
                Refresh()
            End Set
        End Property

        Public Property ButtonFont() As Font
            Get
                Return _buttonFont
            End Get
            Set(ByVal value As Font)
                _buttonFont = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonTextAlignment() As ContentAlignment
            Get
                Return _buttonTextAlignment
            End Get
            Set(ByVal value As ContentAlignment)
                _buttonTextAlignment = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonImage() As Image
            Get
                Return _buttonImage
            End Get
            Set(ByVal value As Image)
                _buttonImage = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonImageAlignment() As ContentAlignment
            Get
                Return _buttonImageAlignment
            End Get
            Set(ByVal value As ContentAlignment)
                _buttonImageAlignment = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonGradientColor1() As Color
            Get
                Return _buttonGradientColor1
            End Get
            Set(ByVal value As Color)
                _buttonGradientColor1 = value
                Refresh()
            End Set
        End Property

        Public Property ButtonGradientColor2() As Color
            Get
                Return _buttonGradientColor2
            End Get
            Set(ByVal value As Color)
                _buttonGradientColor2 = value
                Refresh()
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            SetPressed(True)
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            SetPressed(False)
            MyBase.OnMouseUp(e)
        End Sub

        Private Sub SetPressed(ByVal pressed As Boolean)
            If ButtonStateLock OrElse ButtonState = States.Static Then Return
            _pressed = pressed
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim area As Rectangle = ClientRectangle
            If _pressed Then
                global.dragonGL.Painting.PaintFace(e.Graphics, area, _buttonGradientColor2, _buttonGradientColor1)
            Else
                global.dragonGL.Painting.PaintFace(e.Graphics, area, _buttonGradientColor1, _buttonGradientColor2)
            End If
            If _buttonImage IsNot Nothing Then
                e.Graphics.DrawImage(_buttonImage, New Rectangle(global.dragonGL.Painting.Place(area, _buttonImage.Size, _buttonImageAlignment), _buttonImage.Size))
            End If
            global.dragonGL.Painting.PaintText(e.Graphics, area, _buttonText, _buttonFont, If(Enabled, ForeColor, SystemColors.GrayText), _buttonTextAlignment)
        End Sub
    End Class

End Namespace
