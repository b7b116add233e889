Option Strict On
Option Explicit On


Public Class meal__nedim_yilmaz
End Class
