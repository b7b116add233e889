''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 86.
''' </summary>
Public Class s_sure_086
End Class
