''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 34.
''' </summary>
Public Class s_sure_034
End Class
