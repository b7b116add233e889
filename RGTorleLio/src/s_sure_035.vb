''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 35.
''' </summary>
Public Class s_sure_035
End Class
