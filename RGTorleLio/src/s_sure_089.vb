''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 89.
''' </summary>
Public Class s_sure_089
End Class
