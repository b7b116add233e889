''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 55.
''' </summary>
Public Class s_sure_055
End Class
