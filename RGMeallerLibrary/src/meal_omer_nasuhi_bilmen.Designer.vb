Option Strict On
Option Explicit On


Public Class meal_omer_nasuhi_bilmen
End Class
