''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 17.
''' </summary>
Public Class s_sure_017
End Class
