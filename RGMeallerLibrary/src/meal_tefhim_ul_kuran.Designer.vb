Option Strict On
Option Explicit On


Public Class meal_tefhim_ul_kuran
End Class
