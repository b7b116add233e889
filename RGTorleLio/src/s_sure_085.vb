''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 85.
''' </summary>
Public Class s_sure_085
End Class
