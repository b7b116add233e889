''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 54.
''' </summary>
Public Class s_sure_054
End Class
