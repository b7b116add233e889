Option Strict On
Option Explicit On


Public Class meal__bahaeddin_saglam
End Class
