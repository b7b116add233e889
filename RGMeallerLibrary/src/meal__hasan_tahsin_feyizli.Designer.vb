Option Strict On
Option Explicit On


Public Class meal__hasan_tahsin_feyizli
End Class
