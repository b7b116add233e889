''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 24.
''' </summary>
Public Class s_sure_024
End Class
