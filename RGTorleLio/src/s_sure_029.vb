''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 29.
''' </summary>
Public Class s_sure_029
End Class
