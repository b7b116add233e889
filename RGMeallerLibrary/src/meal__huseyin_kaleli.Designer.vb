Option Strict On
Option Explicit On


Public Class meal__huseyin_kaleli
End Class
