''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 80.
''' </summary>
Public Class s_sure_080
End Class
