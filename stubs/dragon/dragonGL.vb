' Stand-in for the dragonGL custom label control assembly, which no registry serves: a label
' painted as a two-color gradient, with only the members GPIO Control's form uses.
Namespace dragonGL

    Public Class dragonGL
        Inherits Control

        Private _text As String = String.Empty
        Private _font As Font
        Private _textAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Private _color1 As Color = Color.White
        Private _color2 As Color = Color.White

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property LabelText As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Invalidate()
            End Set
        End Property

        Public Property LabelFont As Font
            Get
                Return _font
            End Get
            Set(ByVal value As Font)
                _font = value
                Invalidate()
            End Set
        End Property

        Public Property LabelTextAlignment As ContentAlignment
            Get
                Return _textAlignment
            End Get
            Set(ByVal value As ContentAlignment)
                _textAlignment = value
                Invalidate()
            End Set
        End Property

        Public Property LabelGradientColor1 As Color
            Get
                Return _color1
            End Get
            Set(ByVal value As Color)
                _color1 = value
                Invalidate()
            End Set
        End Property

        Public Property LabelGradientColor2 As Color
            Get
                Return _color2
            End Get
            Set(ByVal value As Color)
                _color2 = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            PaintGradient(e.Graphics, ClientRectangle, _color1, _color2, _text, _font, ForeColor, _textAlignment)
        End Sub

    End Class

End Namespace
