''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 95.
''' </summary>
Public Class s_sure_095
End Class
