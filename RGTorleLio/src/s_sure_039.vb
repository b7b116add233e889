''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 39.
''' </summary>
Public Class s_sure_039
End Class
