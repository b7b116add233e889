''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 114.
''' </summary>
Public Class s_sure_114
End Class
