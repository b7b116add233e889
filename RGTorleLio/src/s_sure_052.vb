''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 52.
''' </summary>
Public Class s_sure_052
End Class
