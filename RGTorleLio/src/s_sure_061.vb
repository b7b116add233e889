''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 61.
''' </summary>
Public Class s_sure_061
End Class
