' Stand-in for Bunifu's form components: rounded corners (BunifuElipse) and fade-in (BunifuFormFadeTransition).
Namespace ns1
    Friend Module Shapes
        Function RoundRect(r As Rectangle, radius As Integer) As GraphicsPath
            Dim d = Math.Max(1, Math.Min(radius * 2, Math.Min(r.Width, r.Height)))
            RoundRect = New GraphicsPath()
            RoundRect.AddArc(r.X, r.Y, d, d, 180, 90)
            RoundRect.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            RoundRect.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            RoundRect.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            RoundRect.CloseFigure()
        End Function
    End Module

    Public Class BunifuElipse
        Inherits Component
        Private WithEvents _target As Control
        Private _radius As Integer = 25

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                Apply()
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                _target = value
                Apply()
            End Set
        End Property

        Private Sub Apply() Handles _target.Resize
            If _target Is Nothing Then Return
            Using path = RoundRect(New Rectangle(Point.Empty, _target.Size), _radius)
                _target.Region = New Region(path)
            End Using
        End Sub
    End Class

    Public Class BunifuFormFadeTransition
        Inherits Component
        Private WithEvents _timer As New Timer()
        Private _form As Form

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Delay As Integer = 1

        Public Sub ShowAsyc(form As Form)
            _form = form
            form.Opacity = 0
            form.Show()
            _timer.Interval = Math.Max(Delay, 1)
            _timer.Start()
        End Sub

        Private Sub Fade() Handles _timer.Tick
            _form.Opacity = Math.Min(1.0, _form.Opacity + 0.05)
            If _form.Opacity >= 1.0 Then _timer.Stop()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
