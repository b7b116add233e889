Option Strict On
Option Explicit On


Public Class meal_adem_ugur
End Class
