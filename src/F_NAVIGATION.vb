''' <summary>
''' Borderless form; F_GOOG is added first, so it covers WebBrowser1.
''' </summary>
Public Class F_NAVIGATION

End Class
