''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 83.
''' </summary>
Public Class s_sure_083
End Class
