Option Strict On
Option Explicit On


Public Class meal__diyanet_vakfi_1993
End Class
