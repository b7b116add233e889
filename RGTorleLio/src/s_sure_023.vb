''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 23.
''' </summary>
Public Class s_sure_023
End Class
