' Stand-in for Bunifu's buttons: BunifuFlatButton, BunifuThinButton2 (Buttons) and BunifuImageButton (a clickable PictureBox).
Namespace ns1
    Public Class BunifuFlatButton
        Inherits Button
        Private _icon As Image
        Private _normal, _text As Color
        Private _selected As Boolean

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
            ImageAlign = ContentAlignment.MiddleLeft
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property Activecolor As Color
        ''' <summary>
        ''' BorderRadius, DisabledColor, Iconcolor, the selected and right-hand icon images, the
        ''' icon margins and IconRightZoom are only stored in this stub. Nothing here reads them, so
        ''' no rounded corners, right icon or selected icon ever appear, unlike Bunifu's flat
        ''' button, which draws them.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Property DisabledColor As Color
        Public Property Iconcolor As Color
        Public Property Iconimage_Selected As Image
        Public Property Iconimage_right As Image
        Public Property Iconimage_right_Selected As Image
        Public Property IconMarginLeft As Integer
        Public Property IconMarginRight As Integer
        Public Property IconRightVisible As Boolean
        Public Property IconRightZoom As Double
        Public Property IconVisible As Boolean = True
        Public Property IconZoom As Double = 60
        Public Property IsTab As Boolean
        Public Property OnHovercolor As Color
        Public Property OnHoverTextColor As Color

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property TextFont As Font
            Get
                Return Font
            End Get
            Set(value As Font)
                Font = value
            End Set
        End Property

        Public Property Iconimage As Image
            Get
                Return _icon
            End Get
            Set(value As Image)
                _icon = value
                FitIcon()
            End Set
        End Property

        Public Property Normalcolor As Color
            Get
                Return _normal
            End Get
            Set(value As Color)
                _normal = value
                BackColor = value
            End Set
        End Property

        Public Property Textcolor As Color
            Get
                Return _text
            End Get
            Set(value As Color)
                _text = value
                ForeColor = value
            End Set
        End Property

        Public Property selected As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                _selected = value
                BackColor = If(value, Activecolor, _normal)
            End Set
        End Property

        Private Sub FitIcon()
            Dim side = CInt(Height * IconZoom / 100)
            Image = If(_icon Is Nothing OrElse Not IconVisible OrElse side < 1, Nothing, New Bitmap(_icon, side, side))
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            FitIcon()
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            BackColor = OnHovercolor
            ForeColor = OnHoverTextColor
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            BackColor = If(_selected, Activecolor, _normal)
            ForeColor = _text
        End Sub
    End Class

    Public Class BunifuThinButton2
        Inherits Button
        Private _hot As Boolean

        Public Property ActiveBorderThickness As Integer = 1
        Public Property ActiveCornerRadius As Integer = 20
        Public Property ActiveFillColor As Color = Color.SeaGreen
        Public Property ActiveForecolor As Color = Color.White
        Public Property ActiveLineColor As Color = Color.SeaGreen
        Public Property IdleBorderThickness As Integer = 1
        Public Property IdleCornerRadius As Integer = 20
        Public Property IdleFillColor As Color = Color.White
        Public Property IdleForecolor As Color = Color.SeaGreen
        Public Property IdleLineColor As Color = Color.SeaGreen
        ' The designer stores a picture of the drawn button here; the button draws itself instead.
        Public Shadows Property BackgroundImage As Image

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            _hot = True
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hot = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim t = If(_hot, ActiveBorderThickness, IdleBorderThickness)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using path = RoundRect(New Rectangle(t \ 2, t \ 2, Width - t - 1, Height - t - 1), If(_hot, ActiveCornerRadius, IdleCornerRadius)),
                  fill As New SolidBrush(If(_hot, ActiveFillColor, IdleFillColor)), line As New Pen(If(_hot, ActiveLineColor, IdleLineColor), t)
                e.Graphics.FillPath(fill, path)
                e.Graphics.DrawPath(line, path)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Not Enabled, Color.Gray, If(_hot, ActiveForecolor, IdleForecolor)),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class BunifuImageButton
        Inherits PictureBox
        Private _idle As Image

        Public Sub New()
            Cursor = Cursors.Hand
        End Sub

        Public Property ImageActive As Image
        ''' <summary>
        ''' Zoom is only stored in this stub. Hovering just swaps in ImageActive, whereas Bunifu's
        ''' image button enlarges the picture on hover by this amount.
        ''' </summary>
        Public Property Zoom As Integer

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            If ImageActive Is Nothing Then Return
            _idle = Image
            Image = ImageActive
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            If _idle Is Nothing Then Return
            Image = _idle
            _idle = Nothing
        End Sub
    End Class
End Namespace
