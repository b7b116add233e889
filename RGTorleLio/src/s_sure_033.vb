''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 33.
''' </summary>
Public Class s_sure_033
End Class
