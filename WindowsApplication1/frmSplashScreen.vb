''' <summary>
''' Shown by My.MyApplication while the calculator window loads; the layout is in the designer partial.
''' </summary>
Public Class frmSplashScreen

End Class
