''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 82.
''' </summary>
Public Class s_sure_082
End Class
