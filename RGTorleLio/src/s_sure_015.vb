''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 15.
''' </summary>
Public Class s_sure_015
End Class
