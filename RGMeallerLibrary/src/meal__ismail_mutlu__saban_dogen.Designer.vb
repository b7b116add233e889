Option Strict On
Option Explicit On


Public Class meal__ismail_mutlu__saban_dogen
End Class
