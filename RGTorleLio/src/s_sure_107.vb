''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 107.
''' </summary>
Public Class s_sure_107
End Class
