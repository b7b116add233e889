Option Strict On
Option Explicit On


Public Class meal_yasar_nuri_ozturk
End Class
