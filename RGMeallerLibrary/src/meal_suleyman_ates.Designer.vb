Option Strict On
Option Explicit On


Public Class meal_suleyman_ates
End Class
