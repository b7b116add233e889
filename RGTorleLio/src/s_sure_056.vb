''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 56.
''' </summary>
Public Class s_sure_056
End Class
