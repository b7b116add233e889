Option Strict On
Option Explicit On


Public Class meal_diyanet_eski
End Class
