''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 4.
''' </summary>
Public Class s_sure_004
End Class
