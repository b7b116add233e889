Option Strict On
Option Explicit On


Public Class meal__abdullah_aydin
End Class
