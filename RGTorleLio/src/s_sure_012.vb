''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 12.
''' </summary>
Public Class s_sure_012
End Class
