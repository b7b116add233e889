''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 49.
''' </summary>
Public Class s_sure_049
End Class
