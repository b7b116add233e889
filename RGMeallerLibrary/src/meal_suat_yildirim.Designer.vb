Option Strict On
Option Explicit On


Public Class meal_suat_yildirim
End Class
