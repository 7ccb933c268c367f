Option Strict On
Option Explicit On

Friend Class TimerSettings
End Class
