''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 90.
''' </summary>
Public Class s_sure_090
End Class
