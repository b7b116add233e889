''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 26.
''' </summary>
Public Class s_sure_026
End Class
