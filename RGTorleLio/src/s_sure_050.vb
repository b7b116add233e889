''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 50.
''' </summary>
Public Class s_sure_050
End Class
