''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 48.
''' </summary>
Public Class s_sure_048
End Class
