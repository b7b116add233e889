''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 11.
''' </summary>
Public Class s_sure_011
End Class
