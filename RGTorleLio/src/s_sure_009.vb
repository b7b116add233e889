''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 9.
''' </summary>
Public Class s_sure_009
End Class
