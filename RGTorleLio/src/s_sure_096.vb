''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 96.
''' </summary>
Public Class s_sure_096
End Class
