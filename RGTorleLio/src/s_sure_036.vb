''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 36.
''' </summary>
Public Class s_sure_036
End Class
