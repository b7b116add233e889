''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 99.
''' </summary>
Public Class s_sure_099
End Class
