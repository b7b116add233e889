Option Strict On
Option Explicit On


Public Class meal_ahmed_hulusi
End Class
