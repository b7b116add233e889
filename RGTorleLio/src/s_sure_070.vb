''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 70.
''' </summary>
Public Class s_sure_070
End Class
