Option Strict On
Option Explicit On


Public Class meal_abdulbaki_golpinarli
End Class
