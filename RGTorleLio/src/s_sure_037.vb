''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 37.
''' </summary>
Public Class s_sure_037
End Class
