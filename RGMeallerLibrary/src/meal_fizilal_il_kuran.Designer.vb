Option Strict On
Option Explicit On


Public Class meal_fizilal_il_kuran
End Class
