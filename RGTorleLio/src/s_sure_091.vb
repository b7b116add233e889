''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 91.
''' </summary>
Public Class s_sure_091
End Class
