''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 10.
''' </summary>
Public Class s_sure_010
End Class
