''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 58.
''' </summary>
Public Class s_sure_058
End Class
