Option Strict On
Option Explicit On


Public Class meal__ali_arslan
End Class
