''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 71.
''' </summary>
Public Class s_sure_071
End Class
