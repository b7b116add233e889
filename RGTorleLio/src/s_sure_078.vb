''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 78.
''' </summary>
Public Class s_sure_078
End Class
