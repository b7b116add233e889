''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 22.
''' </summary>
Public Class s_sure_022
End Class
