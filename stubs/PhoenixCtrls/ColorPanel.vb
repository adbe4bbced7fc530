' Stand-in for the PhoenixCtrls ColorPanel of a third-party control library that is not available.
' It paints its fill, gradient, border and rounded corners; the shadow, emboss, drag and splitter
' settings are kept as given and not drawn.
Namespace PhoenixCtrls

    Public Class ColorPanel
        Inherits Panel

        Public Enum DropShadowPositions
            BottomRight
            Button_Right
            LeftBottom
            RightBottom
        End Enum

        Public Enum EmboseTypes
            Bottom
            EmboseIn
            Embose_inside
            InnerGlow
            Normal
            Out
            OuterGlow
            Top
            UP_LEFT
        End Enum

        Private _FillColor As Color = Color.White

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property FillColor() As Color
            Get
                Return _FillColor
            End Get
            Set(ByVal value As Color)
                _FillColor = value
                Invalidate()
            End Set
        End Property

        Public Property FillOpacity As Integer = 255
        Public Property GradientColor As Color = Color.Black
        Public Property GradientEnable As Boolean
        Public Property GradientStrength As Integer = 50
        Public Property Border As Boolean
        Public Property BorderColor As Color = Color.Black
        Public Property BorderSize As Integer = 1
        Public Property RoundRadius As Integer
        Public Property DragMainForm As Boolean
        Public Property DropShadow As Boolean
        Public Property DropShadowColor As Color
        Public Property DropShadowIntensity As Integer
        Public Property DropShadowPosition As DropShadowPositions
        Public Property EmboseColor As Color
        Public Property EmboseOpacity As Byte
        Public Property EmboseType As EmboseTypes
        Public Property Moveable As Boolean
        Public Property SplitterH As Integer
        Public Property SplitterV As Integer

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Width < 2 Or Height < 2 Then Exit Sub
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Dim area As New Rectangle(0, 0, Width - 1, Height - 1)
            Using forma As GraphicsPath = Forma_redondeada(area, RoundRadius)
                Using pincel As Brush = Relleno(area, FillColor, FillOpacity, GradientEnable, GradientColor, GradientStrength, LinearGradientMode.Vertical)
                    e.Graphics.FillPath(pincel, forma)
                End Using
                If Border And BorderSize > 0 Then
                    Using lapiz As New Pen(BorderColor, BorderSize)
                        e.Graphics.DrawPath(lapiz, forma)
                    End Using
                End If
            End Using
        End Sub

        ''' <summary>
        ''' A rectangle whose corners are rounded by the radius; 0 keeps them square.
        ''' </summary>
        Friend Shared Function Forma_redondeada(ByVal area As Rectangle, ByVal radio As Integer) As GraphicsPath
            Dim forma As New GraphicsPath
            Dim d As Integer = Math.Min(radio * 2, Math.Min(area.Width, area.Height))
            If d < 2 Then
                forma.AddRectangle(area)
            Else
                forma.AddArc(area.X, area.Y, d, d, 180, 90)
                forma.AddArc(area.Right - d, area.Y, d, d, 270, 90)
                forma.AddArc(area.Right - d, area.Bottom - d, d, d, 0, 90)
                forma.AddArc(area.X, area.Bottom - d, d, d, 90, 90)
                forma.CloseFigure()
            End If
            Return forma
        End Function

        ''' <summary>
        ''' The fill at its opacity, shaded toward the gradient colour by the strength (0 to 100).
        ''' </summary>
        Friend Shared Function Relleno(ByVal area As Rectangle, ByVal color_base As Color, ByVal opacidad As Integer, ByVal degradado As Boolean, ByVal color_degradado As Color, ByVal fuerza As Integer, ByVal direccion As LinearGradientMode) As Brush
            Dim alfa As Integer = Math.Max(0, Math.Min(255, opacidad))
            Dim inicio As Color = Color.FromArgb(alfa, color_base)
            If Not degradado Then Return New SolidBrush(inicio)
            Dim f As Double = Math.Max(0, Math.Min(100, fuerza)) / 100
            Dim mezcla = Function(a As Integer, b As Integer) CInt(a + (b - a) * f)
            Dim fin As Color = Color.FromArgb(alfa, mezcla(color_base.R, color_degradado.R), mezcla(color_base.G, color_degradado.G), mezcla(color_base.B, color_degradado.B))
            Return New LinearGradientBrush(New Rectangle(area.X, area.Y, area.Width + 1, area.Height + 1), inicio, fin, direccion)
        End Function

    End Class

End Namespace
