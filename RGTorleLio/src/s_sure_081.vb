''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 81.
''' </summary>
Public Class s_sure_081
End Class
