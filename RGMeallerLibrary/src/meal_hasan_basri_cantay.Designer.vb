Option Strict On
Option Explicit On


Public Class meal_hasan_basri_cantay
End Class
