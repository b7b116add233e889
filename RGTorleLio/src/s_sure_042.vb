''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 42.
''' </summary>
Public Class s_sure_042
End Class
