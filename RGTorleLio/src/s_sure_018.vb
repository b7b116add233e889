''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 18.
''' </summary>
Public Class s_sure_018
End Class
