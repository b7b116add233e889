''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 40.
''' </summary>
Public Class s_sure_040
End Class
