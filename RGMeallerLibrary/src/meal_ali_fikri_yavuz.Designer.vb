Option Strict On
Option Explicit On


Public Class meal_ali_fikri_yavuz
End Class
