''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 94.
''' </summary>
Public Class s_sure_094
End Class
