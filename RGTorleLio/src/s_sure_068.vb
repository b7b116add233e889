''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 68.
''' </summary>
Public Class s_sure_068
End Class
