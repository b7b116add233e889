''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 110.
''' </summary>
Public Class s_sure_110
End Class
