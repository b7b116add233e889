''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 72.
''' </summary>
Public Class s_sure_072
End Class
