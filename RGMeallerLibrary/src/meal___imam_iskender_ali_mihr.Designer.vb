Option Strict On
Option Explicit On


Public Class meal___imam_iskender_ali_mihr
End Class
