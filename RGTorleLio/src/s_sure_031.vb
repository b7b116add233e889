''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 31.
''' </summary>
Public Class s_sure_031
End Class
