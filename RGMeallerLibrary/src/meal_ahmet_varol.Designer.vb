Option Strict On
Option Explicit On


Public Class meal_ahmet_varol
End Class
