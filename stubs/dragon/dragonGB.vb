' Stand-in for the dragonGB custom button control assembly, which no registry serves: a button
' painted as a two-color gradient, with only the members GPIO Control's form uses. Its Click is
' the Control's own.
Namespace dragonGB

    ' The form imports this class but uses none of its members.
    Public Class clsButton
    End Class

    Public Class dragonGB
        Inherits Control

        Public Enum States
            Normal
            Up
            Enabled
        End Enum

        Private _text As String = String.Empty
        Private _font As Font
        Private _textAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private _color1 As Color = Color.White
        Private _color2 As Color = Color.LightGray

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property ButtonText As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonFont As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonTextAlignment As ContentAlignment
            Get
                Return _textAlignment
            End Get
            Set(ByVal value As ContentAlignment)
                _textAlignment = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonGradientColor1 As Color
            Get
                Return _color1
            End Get
            Set(ByVal value As Color)
                _color1 = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonGradientColor2 As Color
            Get
                Return _color2
            End Get
            Set(ByVal value As Color)
                _color2 = value
                Invalidate()
            End Set
        End Property

        ' The form sets these from the designer and never reads them back.
        Public Property ButtonImage As Image
        Public Property ButtonImageAlignment As ContentAlignment
        Public Property ButtonState As States
        Public Property ButtonStateLock As Boolean

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            PaintGradient(e.Graphics, ClientRectangle, _color1, _color2, _text, _font, ForeColor, _textAlignment)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.Gray, ButtonBorderStyle.Solid)
        End Sub

    End Class

End Namespace
