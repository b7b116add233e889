''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 8.
''' </summary>
Public Class s_sure_008
End Class
