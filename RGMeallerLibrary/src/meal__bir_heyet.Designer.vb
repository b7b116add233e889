Option Strict On
Option Explicit On


Public Class meal__bir_heyet
End Class
