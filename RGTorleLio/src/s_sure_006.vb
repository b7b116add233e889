''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 6.
''' </summary>
Public Class s_sure_006
End Class
