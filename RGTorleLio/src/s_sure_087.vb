''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 87.
''' </summary>
Public Class s_sure_087
End Class
