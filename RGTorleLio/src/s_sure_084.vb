''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 84.
''' </summary>
Public Class s_sure_084
End Class
