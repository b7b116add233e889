Option Strict On
Option Explicit On


Public Class meal_bekir_sadak
End Class
