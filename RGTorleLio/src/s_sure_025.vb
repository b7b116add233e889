''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 25.
''' </summary>
Public Class s_sure_025
End Class
