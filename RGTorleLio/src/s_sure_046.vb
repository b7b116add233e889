''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 46.
''' </summary>
Public Class s_sure_046
End Class
