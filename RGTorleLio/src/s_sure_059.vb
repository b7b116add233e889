''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 59.
''' </summary>
Public Class s_sure_059
End Class
