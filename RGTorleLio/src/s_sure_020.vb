''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 20.
''' </summary>
Public Class s_sure_020
End Class
