Option Strict On
Option Explicit On


Public Class meal__arif_pamuk
End Class
