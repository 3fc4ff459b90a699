' Stand-in for the dragonHSB custom horizontal slider assembly, which no registry serves, with
' only the members GPIO Control's form uses. Dragging with the mouse moves Value in SmallChange
' steps and raises Scroll at each move, then EndScroll once on release; setting Value in code
' raises neither.
Namespace dragonHSB

    Public Class dragonHSB
        Inherits Control

        Private Const ThumbWidth As Integer = 8

        Private _value As Double
        Private dragging As Boolean

        Public Event Scroll As EventHandler
        Public Event EndScroll As EventHandler

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property Minimum As Double
        Public Property Maximum As Double
        Public Property SmallChange As Double
        Public Property LargeChange As Double
        ' The designer sets these; the slider keeps them and needs nothing more of them.
        Public Property CursorPosition As Integer
        Public Property CursorValue As Double

        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(ByVal value As Double)
                _value = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button <> MouseButtons.Left Then Return
            dragging = True
            MoveTo(e.X)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If dragging Then MoveTo(e.X)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If Not dragging Then Return
            dragging = False
            RaiseEvent EndScroll(Me, EventArgs.Empty)
        End Sub

        ' The control's width spans Minimum to Maximum; the value is snapped to SmallChange steps.
        Private Sub MoveTo(ByVal x As Integer)
            Dim share As Double = Math.Min(Math.Max(x / Math.Max(Width, 1), 0), 1)
            Dim steps As Double = (Maximum - Minimum) * share
            If SmallChange > 0 Then steps = Math.Round(steps / SmallChange) * SmallChange
            Value = Math.Min(Math.Round(Minimum + steps, 10), Maximum)
            RaiseEvent Scroll(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim middle As Integer = Height \ 2
            g.Clear(SystemColors.Control)
            g.DrawLine(SystemPens.ControlDark, 0, middle, Width, middle)
            Dim share As Double = If(Maximum > Minimum, (_value - Minimum) / (Maximum - Minimum), 0)
            Dim thumb As New Rectangle(CInt(share * (Width - ThumbWidth)), 0, ThumbWidth, Height - 1)
            g.FillRectangle(SystemBrushes.ControlDark, thumb)
            g.DrawRectangle(SystemPens.ControlDarkDark, thumb)
        End Sub

    End Class

End Namespace
