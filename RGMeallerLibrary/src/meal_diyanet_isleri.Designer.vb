Option Strict On
Option Explicit On


Public Class meal_diyanet_isleri
End Class
