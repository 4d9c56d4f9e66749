' Stand-in for the CircularProgressBar control package (not served here): a ring that fills
' clockwise from StartAngle with Value (0 to 100) and shows Text in its middle. It keeps only the
' members that StatisticsForm's designer sets; the others are stored and not drawn.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace CircularProgressBar
    Public Class CircularProgressBar
        Inherits Control

        Private _value As Integer

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(v As Integer)
                _value = Math.Max(0, Math.Min(100, v))
                Invalidate()
            End Set
        End Property

        Public Property AnimationFunction As WinFormAnimation.KnownAnimationFunctions
        Public Property AnimationSpeed As Integer
        Public Property MarqueeAnimationSpeed As Integer
        Public Property InnerColor As Color
        Public Property InnerMargin As Integer
        Public Property InnerWidth As Integer
        Public Property OuterColor As Color
        Public Property OuterMargin As Integer
        Public Property OuterWidth As Integer
        Public Property ProgressColor As Color
        Public Property ProgressWidth As Integer
        Public Property SecondaryFont As Font
        Public Property StartAngle As Integer
        Public Property SubscriptColor As Color
        Public Property SubscriptMargin As Padding
        Public Property SubscriptText As String
        Public Property SuperscriptColor As Color
        Public Property SuperscriptMargin As Padding
        Public Property SuperscriptText As String
        Public Property TextMargin As Padding

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim side As Integer = Math.Min(Width, Height) - ProgressWidth - 2
            If side <= 0 Then Return
            Dim ring As New Rectangle((Width - side) \ 2, (Height - side) \ 2, side, side)
            Using inner As New SolidBrush(InnerColor)
                g.FillEllipse(inner, ring)
            End Using
            Using outer As New Pen(OuterColor, Math.Max(1, OuterWidth))
                g.DrawEllipse(outer, ring)
            End Using
            If _value > 0 Then
                Using progress As New Pen(ProgressColor, Math.Max(1, ProgressWidth))
                    g.DrawArc(progress, ring, StartAngle, 360.0F * _value / 100)
                End Using
            End If
            TextRenderer.DrawText(g, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace

Namespace WinFormAnimation
    ''' <summary>
    ''' Only Liner is defined in this stub; the WinFormAnimation enum also holds easing functions
    ''' such as QuadraticEaseIn.
    ''' </summary>
    Public Enum KnownAnimationFunctions
        Liner
    End Enum
End Namespace
