''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 62.
''' </summary>
Public Class s_sure_062
End Class
