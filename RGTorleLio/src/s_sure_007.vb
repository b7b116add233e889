''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 7.
''' </summary>
Public Class s_sure_007
End Class
