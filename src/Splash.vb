''' <summary>
''' Shown by the application model before Login; Login's Load closes it.
''' </summary>
Public Class Splash
End Class
