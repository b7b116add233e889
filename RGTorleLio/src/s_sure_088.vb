''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 88.
''' </summary>
Public Class s_sure_088
End Class
