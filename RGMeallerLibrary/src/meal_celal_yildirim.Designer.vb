Option Strict On
Option Explicit On


Public Class meal_celal_yildirim
End Class
