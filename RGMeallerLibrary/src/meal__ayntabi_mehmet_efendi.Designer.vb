Option Strict On
Option Explicit On


Public Class meal__ayntabi_mehmet_efendi
End Class
