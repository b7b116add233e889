Imports System.Resources
Imports Microsoft.VisualBasic

Public Class Tefsir

    ''' <summary>
    ''' Every call replaces this field before reading from it, as Mealler does.
    ''' </summary>
    Shared resTefsir As System.Resources.ResourceManager

    ''' <summary>
    ''' Returns the tafsir of one verse from Tefsir's own resources, keyed "chapter.verse" (e.g.
    ''' "1.6"). A verse without tafsir gives Nothing.
    ''' </summary>
    Public Shared Function GetTefsirStr(ByVal sNo As Integer, ByVal aNo As Integer) As String
        resTefsir = New System.Resources.ResourceManager(GetType(Tefsir))
        Return (resTefsir.GetString(sNo & "." & aNo))
    End Function

End Class
