''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 106.
''' </summary>
Public Class s_sure_106
End Class
