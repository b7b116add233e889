''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 16.
''' </summary>
Public Class s_sure_016
End Class
