''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 102.
''' </summary>
Public Class s_sure_102
End Class
