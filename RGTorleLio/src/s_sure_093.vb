''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 93.
''' </summary>
Public Class s_sure_093
End Class
