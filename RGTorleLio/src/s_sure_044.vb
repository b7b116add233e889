''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 44.
''' </summary>
Public Class s_sure_044
End Class
