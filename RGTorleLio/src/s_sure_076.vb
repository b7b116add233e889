''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 76.
''' </summary>
Public Class s_sure_076
End Class
