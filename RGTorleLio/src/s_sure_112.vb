''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 112.
''' </summary>
Public Class s_sure_112
End Class
