Option Strict On
Option Explicit On


Public Class meal__diger
End Class
