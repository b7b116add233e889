''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 57.
''' </summary>
Public Class s_sure_057
End Class
