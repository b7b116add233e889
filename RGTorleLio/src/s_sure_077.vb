''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 77.
''' </summary>
Public Class s_sure_077
End Class
