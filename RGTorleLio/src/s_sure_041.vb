''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 41.
''' </summary>
Public Class s_sure_041
End Class
