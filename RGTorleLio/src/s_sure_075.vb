''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 75.
''' </summary>
Public Class s_sure_075
End Class
