''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 14.
''' </summary>
Public Class s_sure_014
End Class
