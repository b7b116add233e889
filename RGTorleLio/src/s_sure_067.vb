''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 67.
''' </summary>
Public Class s_sure_067
End Class
