''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 13.
''' </summary>
Public Class s_sure_013
End Class
