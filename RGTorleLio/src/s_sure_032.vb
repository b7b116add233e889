''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 32.
''' </summary>
Public Class s_sure_032
End Class
