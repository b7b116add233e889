Option Strict On
Option Explicit On


Public Class meal__ahmet_davudoglu
End Class
