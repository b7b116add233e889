Option Strict On
Option Explicit On


Public Class meal__omer_riza_dogrul
End Class
