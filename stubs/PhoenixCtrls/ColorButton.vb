' Stand-in for the PhoenixCtrls ColorButton of a third-party control library that is not available.
' It paints a themed, optionally rounded button with its caption and raises Click; the glow and
' toggle settings are kept as given and not drawn.
Namespace PhoenixCtrls

    Public Class ColorButton
        Inherits Control

        Public Enum GlowTypes
            Font
            GLOW
            Inner
            Light
            TextGlow
            UP_LEFT
        End Enum

        Public Enum ToggleState
            A
            Enabled
            NotGradient
            NotToggled
            ON_HOVER
            Toggle2
        End Enum

        Private _GlowText As String = ""

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property GlowText() As String
            Get
                Return _GlowText
            End Get
            Set(ByVal value As String)
                _GlowText = value
                Invalidate()
            End Set
        End Property

        Public Property ThemeColor As Color = Color.RoyalBlue
        Public Property ThemeOpacity As Integer = 255
        Public Property FillRounded As Boolean
        Public Property RoundRadius As Integer
        Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property BorderColor As Color = Color.Black
        Public Property GradientColor As Color = Color.Black
        Public Property GradientDirection As LinearGradientMode = LinearGradientMode.Vertical
        Public Property GradientEnable As Boolean
        Public Property GradientStrength As Integer = 50
        Public Property BorderGlowType As GlowTypes
        Public Property GlowAnimationSpeed As Integer
        Public Property GlowColor As Color
        Public Property TextGlowColor As Color
        Public Property TextGlowItensity As Integer
        Public Property TextGlowType As GlowTypes
        Public Property Toggle_State As ToggleState
        Public Property Toggled As Boolean
        Public Property UseCompatibleTextRendering As Boolean

        ' The mouse capture is let go before Click, so clicks during a long Click handler reach other controls.
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            Capture = False
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            MyBase.OnEnabledChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Width < 2 Or Height < 2 Then Exit Sub
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Dim area As New Rectangle(0, 0, Width - 1, Height - 1)
            ' A disabled button is drawn at half its opacity.
            Dim opacidad As Integer = If(Enabled, ThemeOpacity, ThemeOpacity \ 2)
            Using forma As GraphicsPath = ColorPanel.Forma_redondeada(area, If(FillRounded, RoundRadius, 0))
                Using pincel As Brush = ColorPanel.Relleno(area, ThemeColor, opacidad, GradientEnable, GradientColor, GradientStrength, GradientDirection)
                    e.Graphics.FillPath(pincel, forma)
                End Using
                Using lapiz As New Pen(Color.FromArgb(Math.Max(0, Math.Min(255, opacidad)), BorderColor))
                    e.Graphics.DrawPath(lapiz, forma)
                End Using
            End Using
            Dim flags As TextFormatFlags = TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
            Select Case TextAlign
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                    flags = flags Or TextFormatFlags.Top
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Bottom
                Case Else
                    flags = flags Or TextFormatFlags.VerticalCenter
            End Select
            Select Case TextAlign
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    flags = flags Or TextFormatFlags.Left
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Right
                Case Else
                    flags = flags Or TextFormatFlags.HorizontalCenter
            End Select
            Dim color_texto As Color = If(Enabled, ForeColor, Color.FromArgb(128, ForeColor))
            TextRenderer.DrawText(e.Graphics, GlowText, Font, area, color_texto, flags)
        End Sub

    End Class

End Namespace
