Option Strict On
Option Explicit On


Public Class meal__talat_kocyigit
End Class
