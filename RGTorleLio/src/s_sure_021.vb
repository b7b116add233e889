''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 21.
''' </summary>
Public Class s_sure_021
End Class
