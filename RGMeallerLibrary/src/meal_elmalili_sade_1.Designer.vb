Option Strict On
Option Explicit On


Public Class meal_elmalili_sade_1
End Class
