Option Strict On
Option Explicit On


Public Class meal_gultekin_onan
End Class
