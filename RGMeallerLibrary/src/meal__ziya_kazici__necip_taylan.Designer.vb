Option Strict On
Option Explicit On


Public Class meal__ziya_kazici__necip_taylan
End Class
