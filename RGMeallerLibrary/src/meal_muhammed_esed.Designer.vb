Option Strict On
Option Explicit On


Public Class meal_muhammed_esed
End Class
