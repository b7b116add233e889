''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 108.
''' </summary>
Public Class s_sure_108
End Class
