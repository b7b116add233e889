''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 64.
''' </summary>
Public Class s_sure_064
End Class
