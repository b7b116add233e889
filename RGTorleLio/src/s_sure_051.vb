''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 51.
''' </summary>
Public Class s_sure_051
End Class
