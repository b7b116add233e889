''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 74.
''' </summary>
Public Class s_sure_074
End Class
