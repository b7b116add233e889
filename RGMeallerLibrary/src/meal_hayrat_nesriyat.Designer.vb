Option Strict On
Option Explicit On


Public Class meal_hayrat_nesriyat
End Class
