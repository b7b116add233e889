Option Strict On
Option Explicit On


Public Class meal_ibni_kesir
End Class
