''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 47.
''' </summary>
Public Class s_sure_047
End Class
