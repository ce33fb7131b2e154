' Stand-in for Bunifu's text boxes, label, gradient panel, circle progress bar and separator.
Namespace ns1
    ' A text box whose isPassword masks the text.
    Public Class BunifuTextbox
        Inherits TextBox

        Public Property isPassword As Boolean
            Get
                Return PasswordChar <> ChrW(0)
            End Get
            Set(value As Boolean)
                PasswordChar = If(value, "*"c, ChrW(0))
            End Set
        End Property
    End Class

    Public Class BunifuMaterialTextbox
        Inherits BunifuTextbox
        ''' <summary>
        ''' These hint and line properties are only stored in this stub. An empty box shows no
        ''' HintText and no underline is drawn in any state, unlike Bunifu's material text box,
        ''' which draws both.
        ''' </summary>
        Public Property HintForeColor As Color
        Public Property HintText As String
        Public Property LineFocusedColor As Color
        Public Property LineIdleColor As Color
        Public Property LineMouseHoverColor As Color
        Public Property LineThickness As Integer
    End Class

    Public Class BunifuMetroTextbox
        Inherits BunifuTextbox
        ''' <summary>
        ''' These border properties are only stored in this stub. The box keeps the plain TextBox
        ''' border whatever the focus or hover, unlike Bunifu's metro text box, which draws its
        ''' border in these colours and this thickness.
        ''' </summary>
        Public Property BorderColorFocused As Color
        Public Property BorderColorIdle As Color
        Public Property BorderColorMouseHover As Color
        Public Property BorderThickness As Integer
    End Class

    Public Class BunifuCustomLabel
        Inherits Label
    End Class

    Public Class BunifuGradientPanel
        Inherits Panel
        Private _topLeft, _topRight, _bottomLeft, _bottomRight As Color

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Property Quality As Integer

        Public Property GradientTopLeft As Color
            Get
                Return _topLeft
            End Get
            Set(value As Color)
                _topLeft = value
                Invalidate(True)
            End Set
        End Property

        Public Property GradientTopRight As Color
            Get
                Return _topRight
            End Get
            Set(value As Color)
                _topRight = value
                Invalidate(True)
            End Set
        End Property

        Public Property GradientBottomLeft As Color
            Get
                Return _bottomLeft
            End Get
            Set(value As Color)
                _bottomLeft = value
                Invalidate(True)
            End Set
        End Property

        Public Property GradientBottomRight As Color
            Get
                Return _bottomRight
            End Get
            Set(value As Color)
                _bottomRight = value
                Invalidate(True)
            End Set
        End Property

        Private Shared Function Mix(a As Color, b As Color, t As Double) As Color
            Return Color.FromArgb(CInt(a.A + (CInt(b.A) - a.A) * t), CInt(a.R + (CInt(b.R) - a.R) * t),
                                  CInt(a.G + (CInt(b.G) - a.G) * t), CInt(a.B + (CInt(b.B) - a.B) * t))
        End Function

        ' Each row runs from the left edge's colour to the right edge's, both mixed top to bottom.
        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim w = ClientSize.Width, h = ClientSize.Height
            If w < 1 Then Return
            For y = Math.Max(0, e.ClipRectangle.Top) To Math.Min(h, e.ClipRectangle.Bottom) - 1
                Dim t = If(h > 1, y / (h - 1), 0)
                Using b As New LinearGradientBrush(New Rectangle(-1, y, w + 2, 1), Mix(_topLeft, _bottomLeft, t), Mix(_topRight, _bottomRight, t), 0F)
                    e.Graphics.FillRectangle(b, 0, y, w, 1)
                End Using
            Next
        End Sub
    End Class

    Public Class BunifuCircleProgressbar
        Inherits Control
        Private WithEvents _spin As New Timer() With {.Interval = 10}
        Private _value, _angle As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property MaxValue As Integer = 100
        Public Property ProgressColor As Color = Color.SeaGreen
        Public Property ProgressBackColor As Color = Color.Gainsboro
        Public Property LineThickness As Integer = 2
        Public Property LineProgressThickness As Integer = 8
        Public Property LabelVisible As Boolean = True
        Public Property animationSpeed As Integer
        ' The designer stores a picture of the drawn control here; the control draws itself instead.
        Public Shadows Property BackgroundImage As Image

        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                _value = value
                Invalidate()
            End Set
        End Property

        ' While animated, the arc turns round the circle.
        Public Property animated As Boolean
            Get
                Return _spin.Enabled
            End Get
            Set(value As Boolean)
                _spin.Enabled = value
            End Set
        End Property

        Public Property animationIterval As Integer
            Get
                Return _spin.Interval
            End Get
            Set(value As Integer)
                _spin.Interval = Math.Max(value, 1)
            End Set
        End Property

        Private Sub Spin() Handles _spin.Tick
            _angle = (_angle + 5) Mod 360
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim m = Math.Max(LineThickness, LineProgressThickness) \ 2 + 1
            Dim side = Math.Min(Width, Height) - 2 * m
            If side < 1 Then Return
            Dim r As New Rectangle((Width - side) \ 2, (Height - side) \ 2, side, side)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using back As New Pen(ProgressBackColor, LineThickness), fore As New Pen(ProgressColor, LineProgressThickness)
                e.Graphics.DrawEllipse(back, r)
                If _value > 0 AndAlso MaxValue > 0 Then e.Graphics.DrawArc(fore, r, _angle - 90, 360.0F * Math.Min(_value, MaxValue) / MaxValue)
            End Using
            If LabelVisible Then TextRenderer.DrawText(e.Graphics, _value.ToString(), Font, ClientRectangle, ForeColor,
                                                       TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _spin.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class BunifuSeparator
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property LineColor As Color = Color.Gray
        Public Property LineThickness As Integer = 1
        Public Property Transparency As Integer = 255
        Public Property Vertical As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Using p As New Pen(Color.FromArgb(Transparency, LineColor), LineThickness)
                If Vertical Then
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
                Else
                    e.Graphics.DrawLine(p, 0, Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub
    End Class
End Namespace
