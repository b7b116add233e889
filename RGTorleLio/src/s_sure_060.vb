''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 60.
''' </summary>
Public Class s_sure_060
End Class
