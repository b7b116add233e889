''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 101.
''' </summary>
Public Class s_sure_101
End Class
