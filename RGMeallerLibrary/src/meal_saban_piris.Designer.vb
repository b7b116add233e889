Option Strict On
Option Explicit On


Public Class meal_saban_piris
End Class
