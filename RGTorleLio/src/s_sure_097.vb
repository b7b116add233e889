''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 97.
''' </summary>
Public Class s_sure_097
End Class
