''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 104.
''' </summary>
Public Class s_sure_104
End Class
