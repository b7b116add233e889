''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 28.
''' </summary>
Public Class s_sure_028
End Class
