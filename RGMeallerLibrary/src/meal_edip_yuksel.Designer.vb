Option Strict On
Option Explicit On


Public Class meal_edip_yuksel
End Class
