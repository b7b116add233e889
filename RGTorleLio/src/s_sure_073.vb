''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 73.
''' </summary>
Public Class s_sure_073
End Class
