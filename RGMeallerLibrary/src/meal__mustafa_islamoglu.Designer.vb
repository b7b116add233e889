Option Strict On
Option Explicit On


Public Class meal__mustafa_islamoglu
End Class
