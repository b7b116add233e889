''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 3.
''' </summary>
Public Class s_sure_003
End Class
