''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 38.
''' </summary>
Public Class s_sure_038
End Class
