''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 113.
''' </summary>
Public Class s_sure_113
End Class
