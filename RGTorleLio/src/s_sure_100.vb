''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 100.
''' </summary>
Public Class s_sure_100
End Class
