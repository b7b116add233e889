''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 109.
''' </summary>
Public Class s_sure_109
End Class
