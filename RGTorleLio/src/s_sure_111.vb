''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 111.
''' </summary>
Public Class s_sure_111
End Class
