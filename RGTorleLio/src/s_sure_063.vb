''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 63.
''' </summary>
Public Class s_sure_063
End Class
