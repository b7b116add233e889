Option Strict On
Option Explicit On


Public Class meal_ali_bulac
End Class
