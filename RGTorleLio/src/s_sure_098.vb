''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 98.
''' </summary>
Public Class s_sure_098
End Class
