' Stand-in for DevExpress's editors (buttons, groups, panels, separator, label, calendar), tabs, date navigator and flyout panel.
Namespace DevExpress.XtraEditors
    Public Class SimpleButton
        Inherits Button
        ''' <summary>
        ''' Appearance, AppearanceDisabled, LookAndFeel and ShowFocusRectangle are kept but never
        ''' applied; the button paints as a plain WinForms button, while DevExpress paints it with
        ''' these settings.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ShowFocusRectangle As DefaultBoolean = DefaultBoolean.Default
    End Class

    ' A captioned group: Text is the caption.
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' The appearances, LookAndFeel and BorderStyle are stored but not applied: the control
        ''' draws as a plain GroupBox, without the styled caption DevExpress draws.
        ''' </summary>
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property BorderStyle As Controls.BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    ' A horizontal line across the middle of the control.
    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.DrawLine(Pens.Silver, 0, Height \ 2, Width, Height \ 2)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class DateTimeChartRangeControlClient
        Inherits Component
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        Style3D
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Class EditorButton
        ''' <summary>
        ''' kind is ignored in this stub; DevExpress keeps it as the button's Kind.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines)
        End Sub
    End Class

    Public Class CalendarTimeProperties
        Implements ISupportInitialize
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class DayCellAppearance
        Inherits AppearanceObject
        ''' <summary>
        ''' Kept but never applied, since the calendar's painting reads no appearance settings,
        ''' unlike DevExpress, where these settings change how day cells are drawn.
        ''' </summary>
        Public Property FontStyleDelta As FontStyle
    End Class

    Public Class CalendarAppearance
        Public ReadOnly Property DayCellSpecial As New DayCellAppearance
    End Class

    ' A month calendar drawn by itself (Mono's MonthCalendar draws no day grid): SelectionStart is the picked day,
    ' today until a day is picked or set; DateTimeChanged is raised when the user picks a day or the code sets a date.
    Public Class CalendarControl
        Inherits Control
        Implements ISupportInitialize
        Private sel As Date = Date.Today, month As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Public Event DateTimeChanged As EventHandler
        Public ReadOnly Property CalendarTimeProperties As New CalendarTimeProperties
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property AllowAnimatedContentChange As Boolean
        ''' <summary>
        ''' Never read: the picked day is always shaded, while DevExpress drops the highlight when
        ''' this is False; AllowAnimatedContentChange likewise changes nothing.
        ''' </summary>
        Public Property HighlightSelection As Boolean = True
        Public Property FirstDayOfWeek As DayOfWeek = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.White
            Size = New Size(225, 227)
        End Sub

        ' New Date(0) (the designers' "no date") leaves the selection as it is.
        Public Property DateTime As Date
            Get
                Return sel
            End Get
            Set(value As Date)
                If value.Ticks = 0 OrElse value.Date = sel Then Return
                sel = value.Date
                month = New Date(sel.Year, sel.Month, 1)
                Invalidate()
                RaiseEvent DateTimeChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property SelectionStart As Date
            Get
                Return sel
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return sel
            End Get
            Set(value As Object)
                If TypeOf value Is Date Then DateTime = value
            End Set
        End Property

        Private ReadOnly Property HeaderHeight As Integer
            Get
                Return Font.Height + 10
            End Get
        End Property

        ' The six-week grid: cell (0, 0) holds this day.
        Private ReadOnly Property FirstCell As Date
            Get
                Return month.AddDays(-((month.DayOfWeek - FirstDayOfWeek + 7) Mod 7))
            End Get
        End Property

        Private Function Cell(i As Integer) As RectangleF
            Dim top = HeaderHeight * 2, w = Width / 7.0F, h = (Height - top) / 6.0F
            Return New RectangleF((i Mod 7) * w, top + (i \ 7) * h, w, h)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics, hh = HeaderHeight, fmt = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            g.FillRectangle(Brushes.SteelBlue, 0, 0, Width, hh)
            Dim flags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
            TextRenderer.DrawText(g, month.ToString("MMMM yyyy"), Font, New Rectangle(0, 0, Width, hh), Color.White, flags)
            TextRenderer.DrawText(g, "<", Font, New Rectangle(0, 0, hh, hh), Color.White, flags)
            TextRenderer.DrawText(g, ">", Font, New Rectangle(Width - hh, 0, hh, hh), Color.White, flags)
            For i = 0 To 6
                Dim r = Cell(i)
                TextRenderer.DrawText(g, fmt.ShortestDayNames((FirstDayOfWeek + i) Mod 7), Font, New Rectangle(CInt(r.X), hh, CInt(r.Width), hh), Color.DimGray, flags)
            Next
            g.DrawLine(Pens.Silver, 4, hh * 2 - 2, Width - 4, hh * 2 - 2)
            For i = 0 To 41
                Dim d = FirstCell.AddDays(i), r = Rectangle.Round(Cell(i))
                If d = sel Then g.FillRectangle(Brushes.LightSteelBlue, r)
                If d = Date.Today Then g.DrawRectangle(Pens.SteelBlue, r.X + 1, r.Y + 1, r.Width - 3, r.Height - 3)
                TextRenderer.DrawText(g, d.Day.ToString(), Font, r, If(d.Month = month.Month, ForeColor, Color.Silver), flags)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim hh = HeaderHeight
            If e.Y < hh AndAlso (e.X < hh OrElse e.X > Width - hh) Then
                month = month.AddMonths(If(e.X < hh, -1, 1))
                Invalidate()
            ElseIf e.Y >= hh * 2 Then
                DateTime = FirstCell.AddDays(Enumerable.Range(0, 42).First(Function(i) Cell(i).Bottom > e.Y AndAlso Cell(i).Right > e.X OrElse i = 41))
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ButtonPanel
    Public Interface IBaseButton
        Property Caption As String
        Property Image As Image
    End Interface
End Namespace

Namespace DevExpress.XtraScheduler
    Public Class DateNavigator
        Inherits DevExpress.XtraEditors.Controls.CalendarControl
        Public ReadOnly Property CalendarAppearance As New DevExpress.XtraEditors.Controls.CalendarAppearance
    End Class
End Namespace

Namespace DevExpress.XtraTab
    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public ReadOnly Property Appearance As New PageAppearance
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return SelectedTab
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class
End Namespace

Namespace DevExpress.Utils
    ' Hidden until ShowBeakForm shows it in a pop-up under its OwnerControl; a click elsewhere closes it.
    Public Class FlyoutPanel
        Inherits Panel
        Implements ISupportInitialize
        Private popup As ToolStripDropDown
        Public Property OwnerControl As Control

        Public Sub New()
            Visible = False
        End Sub

        ''' <summary>
        ''' Shows a plain drop-down directly below OwnerControl, without the beak DevExpress draws
        ''' pointing at the owner; the drop-down keeps the panel's size from the first call.
        ''' </summary>
        Public Sub ShowBeakForm()
            If popup Is Nothing Then
                Location = Point.Empty
                Visible = True
                popup = New ToolStripDropDown With {.Padding = Padding.Empty}
                popup.Items.Add(New ToolStripControlHost(Me) With {.AutoSize = False, .Size = Size, .Margin = Padding.Empty, .Padding = Padding.Empty})
            End If
            popup.Show(OwnerControl, New Point(0, OwnerControl.Height))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class
End Namespace
