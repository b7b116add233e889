''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 43.
''' </summary>
Public Class s_sure_043
End Class
