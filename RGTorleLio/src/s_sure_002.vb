''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 2.
''' </summary>
Public Class s_sure_002
End Class
