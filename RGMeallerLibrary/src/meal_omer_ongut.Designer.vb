Option Strict On
Option Explicit On


Public Class meal_omer_ongut
End Class
