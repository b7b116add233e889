''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 65.
''' </summary>
Public Class s_sure_065
End Class
