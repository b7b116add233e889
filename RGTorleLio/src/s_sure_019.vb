''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 19.
''' </summary>
Public Class s_sure_019
End Class
