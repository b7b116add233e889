''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 30.
''' </summary>
Public Class s_sure_030
End Class
