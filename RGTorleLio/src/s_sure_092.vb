''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 92.
''' </summary>
Public Class s_sure_092
End Class
