''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 66.
''' </summary>
Public Class s_sure_066
End Class
