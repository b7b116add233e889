Option Strict On
Option Explicit On


Public Class meal_diyanet_vakfi
End Class
