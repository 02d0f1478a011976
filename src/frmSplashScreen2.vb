''' <summary>
''' An empty splash form that frmSplashScreen1 hides once loading completes.
''' </summary>
Public Class frmSplashScreen2

End Class
