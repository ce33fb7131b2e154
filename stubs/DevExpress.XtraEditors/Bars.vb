' Stand-in for DevExpress's bars: bar items, bar manager, radial menu (a pop-up menu), Windows-UI button panel, toast notifications.
Namespace DevExpress.XtraBars
    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class BarItem
        Inherits Component
        Public Property Caption As String
        Public Property Id As Integer
        Public Property Name As String
        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Control
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Enum RadialMenuItemAutoSize
        [Default]
        None
    End Enum

    ' ShowPopup shows the linked items' captions as a context menu; choosing one raises that item's ItemClick.
    Public Class RadialMenu
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public Property Manager As BarManager
        Public Property BorderColor As Color
        Public Property MenuColor As Color
        Public Property ItemAutoSize As RadialMenuItemAutoSize
        Public Property Name As String
        Private ReadOnly menu As New ContextMenuStrip

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub ShowPopup(screenPoint As Point)
            menu.Items.Clear()
            For Each link In LinksPersistInfo
                Dim item = link.Item
                menu.Items.Add(item.Caption, Nothing, Sub() item.PerformClick())
            Next
            menu.Show(screenPoint)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010
    Public Class WindowsUIButton
        Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton
        Public Property Caption As String Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton.Caption
        Public Property Image As Image Implements DevExpress.XtraEditors.ButtonPanel.IBaseButton.Image
        Public Sub New(caption As String, image As Image)
            Me.Caption = caption
            Me.Image = image
        End Sub
    End Class

    ' Draws its buttons side by side; a click on a button raises the panel's Click.
    Public Class WindowsUIButtonPanel
        Inherits Control
        Public ReadOnly Property Buttons As New List(Of DevExpress.XtraEditors.ButtonPanel.IBaseButton)

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            SetStyle(ControlStyles.Selectable, False)
            Cursor = Cursors.Hand
        End Sub

        Private Function Slot(i As Integer) As Rectangle
            Dim w = Width \ Math.Max(1, Buttons.Count)
            Return New Rectangle(i * w, 0, w, Height)
        End Function

        ' Each button: its image inside a ring in ForeColor, its caption under it.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim textH = Font.Height + 2
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For i = 0 To Buttons.Count - 1
                Dim r = Slot(i), b = Buttons(i)
                Dim d = Math.Max(8, Math.Min(r.Width, r.Height - textH) - 6)
                Dim ring As New Rectangle(r.X + (r.Width - d) \ 2, 3, d, d)
                Using pen As New Pen(ForeColor, 2)
                    e.Graphics.DrawEllipse(pen, ring)
                End Using
                If b.Image IsNot Nothing Then
                    Dim k = Math.Min(1.0, d * 0.6 / Math.Max(b.Image.Width, b.Image.Height))
                    Dim w = CInt(b.Image.Width * k), h = CInt(b.Image.Height * k)
                    e.Graphics.DrawImage(b.Image, ring.X + (d - w) \ 2, ring.Y + (d - h) \ 2, w, h)
                End If
                TextRenderer.DrawText(e.Graphics, b.Caption, Font, New Rectangle(r.X, ring.Bottom + 2, r.Width, textH), ForeColor, TextFormatFlags.HorizontalCenter)
            Next
        End Sub

        ' The buttons share the whole panel, so any click on a panel that has buttons presses one.
        Protected Overrides Sub OnClick(e As EventArgs)
            ' This stub raises only the control's Click, which carries nothing that says which
            ' button was hit. DevExpress's panel instead raises ButtonClick with the pressed
            ' button in its event arguments.
            If Buttons.Count > 0 Then MyBase.OnClick(e)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.ToastNotifications
    Public Enum ToastNotificationTemplate
        ImageAndText04
    End Enum

    Public Interface IToastNotificationProperties
        Property Header As String
        Property Body As String
        Property Image As Image
    End Interface

    Public Class ToastNotification
        Implements IToastNotificationProperties
        Public Property Header As String Implements IToastNotificationProperties.Header
        Public Property Body As String Implements IToastNotificationProperties.Body
        Public Property Image As Image Implements IToastNotificationProperties.Image
        ''' <summary>
        ''' This stub ignores id, body2 and template. The ImageAndText04 layout of the real
        ''' notification shows body2 as a further line of text, so here that line is lost.
        ''' </summary>
        Public Sub New(id As Object, image As Image, header As String, body As String, body2 As String, template As ToastNotificationTemplate)
            Me.Image = image : Me.Header = header : Me.Body = body
        End Sub
    End Class

    ' ShowNotification shows the header and body in a small window at the bottom right of the screen that closes itself after 5 seconds.
    Public Class ToastNotificationsManager
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Notifications As New List(Of IToastNotificationProperties)
        Public Property ApplicationId As String
        Public Property ApplicationName As String
        Public Property CreateApplicationShortcut As DefaultBoolean

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' DevExpress hands the notification to the Windows notification system and reports back
        ''' when it is clicked or times out. This stub opens a window of its own and reports nothing
        ''' back.
        ''' </summary>
        Public Sub ShowNotification(n As IToastNotificationProperties)
            Dim f As New ToastForm With {.Text = ApplicationName}
            f.Controls.Add(New Label With {.Text = n.Header & vbCrLf & n.Body, .Dock = DockStyle.Fill, .ForeColor = Color.White, .Padding = New Padding(8)})
            If n.Image IsNot Nothing Then f.Controls.Add(New PictureBox With {.Image = n.Image, .Dock = DockStyle.Left, .Width = 80, .SizeMode = PictureBoxSizeMode.Zoom})
            Dim t As New Timer With {.Interval = 5000}
            AddHandler t.Tick, Sub()
                                   t.Dispose()
                                   f.Close()
                               End Sub
            f.Show()
            t.Start()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Friend Class ToastForm
        Inherits Form
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            ShowInTaskbar = False
            TopMost = True
            StartPosition = FormStartPosition.Manual
            BackColor = Color.FromArgb(40, 40, 48)
            Size = New Size(360, 90)
            Dim a = Screen.PrimaryScreen.WorkingArea
            Location = New Point(a.Right - Width - 12, a.Bottom - Height - 12)
        End Sub
        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
