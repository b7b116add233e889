''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 105.
''' </summary>
Public Class s_sure_105
End Class
