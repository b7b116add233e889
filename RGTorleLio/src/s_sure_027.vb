''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 27.
''' </summary>
Public Class s_sure_027
End Class
