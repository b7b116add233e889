Option Strict On
Option Explicit On


Public Class meal_elmalili_orjinal
End Class
