Option Strict On
Option Explicit On


Public Class meal_umit_simsek
End Class
