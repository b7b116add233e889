''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 5.
''' </summary>
Public Class s_sure_005
End Class
