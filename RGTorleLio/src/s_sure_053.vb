''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 53.
''' </summary>
Public Class s_sure_053
End Class
