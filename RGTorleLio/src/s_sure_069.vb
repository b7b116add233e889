''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 69.
''' </summary>
Public Class s_sure_069
End Class
