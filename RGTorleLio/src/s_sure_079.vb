''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 79.
''' </summary>
Public Class s_sure_079
End Class
