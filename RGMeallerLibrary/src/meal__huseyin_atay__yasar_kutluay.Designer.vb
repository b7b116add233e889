Option Strict On
Option Explicit On


Public Class meal__huseyin_atay__yasar_kutluay
End Class
