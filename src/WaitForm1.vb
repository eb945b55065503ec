''' <summary>
''' The wait form that Form1 hands to its SplashScreenManager.
''' </summary>
Public Class WaitForm1

End Class
