''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 103.
''' </summary>
Public Class s_sure_103
End Class
