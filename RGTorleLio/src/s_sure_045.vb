''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 45.
''' </summary>
Public Class s_sure_045
End Class
