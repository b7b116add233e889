' Reads numbered word entries from embedded resource sets and writes them out as HTML tables.
' GetSozlukStr does every lookup: sNo picks which resource set to open, and aNo plus orderNo form
' the key inside it. The count, term and description wrappers each call it with a fixed argument
' shape. Both table writers read the count first, then fetch one term and one description per row.
' The only shared state is the thread-static resSozluk, which every lookup overwrites before
' reading, so nothing should depend on its value between calls.
Imports System
Imports System.IO
Imports System.Text
Imports System.Web.UI

''' <summary>
''' Holds only Shared members, and its own type doubles as the resource location used for any sNo
''' outside 1 to 114.
''' </summary>
Public Class Sozluk

    ''' <summary>
    ''' Every GetSozlukStr call replaces this before reading from it, so it only ever reflects the
    ''' latest sNo requested on the calling thread: each thread has its own.
    ''' </summary>
    <ThreadStatic> Public Shared resSozluk As System.Resources.ResourceManager

    ''' <summary>
    ''' Returns one resource string. With orderNo left at -1 (or any negative value) it is the entry
    ''' count for aNo; otherwise it is the term at position orderNo, or that term's description when
    ''' getDesc is True. getDesc has no effect when orderNo is negative. A key absent from the
    ''' chosen resource set comes back as Nothing, while a resource set that cannot be found at all
    ''' makes GetString throw MissingManifestResourceException.
    ''' </summary>
    Public Shared Function GetSozlukStr(ByVal sNo As Integer, ByVal aNo As Integer, Optional ByVal orderNo As Integer = -1, Optional ByVal getDesc As Boolean = False) As String
        ' Each value from 1 to 114 maps to its own empty class. ResourceManager(Type) takes the
        ' type's full name as the resource base name and its assembly as the place to look, so
        ' each class exists only to name a resource set. A new manager is built on every call,
        ' even for the same sNo.
        Select Case sNo
            Case 1
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_001))
            Case 2
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_002))
            Case 3
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_003))
            Case 4
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_004))
            Case 5
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_005))
            Case 6
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_006))
            Case 7
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_007))
            Case 8
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_008))
            Case 9
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_009))
            Case 10
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_010))
            Case 11
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_011))
            Case 12
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_012))
            Case 13
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_013))
            Case 14
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_014))
            Case 15
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_015))
            Case 16
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_016))
            Case 17
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_017))
            Case 18
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_018))
            Case 19
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_019))
            Case 20
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_020))
            Case 21
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_021))
            Case 22
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_022))
            Case 23
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_023))
            Case 24
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_024))
            Case 25
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_025))
            Case 26
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_026))
            Case 27
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_027))
            Case 28
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_028))
            Case 29
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_029))
            Case 30
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_030))
            Case 31
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_031))
            Case 32
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_032))
            Case 33
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_033))
            Case 34
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_034))
            Case 35
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_035))
            Case 36
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_036))
            Case 37
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_037))
            Case 38
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_038))
            Case 39
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_039))
            Case 40
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_040))
            Case 41
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_041))
            Case 42
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_042))
            Case 43
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_043))
            Case 44
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_044))
            Case 45
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_045))
            Case 46
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_046))
            Case 47
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_047))
            Case 48
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_048))
            Case 49
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_049))
            Case 50
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_050))
            Case 51
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_051))
            Case 52
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_052))
            Case 53
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_053))
            Case 54
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_054))
            Case 55
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_055))
            Case 56
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_056))
            Case 57
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_057))
            Case 58
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_058))
            Case 59
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_059))
            Case 60
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_060))
            Case 61
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_061))
            Case 62
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_062))
            Case 63
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_063))
            Case 64
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_064))
            Case 65
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_065))
            Case 66
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_066))
            Case 67
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_067))
            Case 68
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_068))
            Case 69
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_069))
            Case 70
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_070))
            Case 71
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_071))
            Case 72
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_072))
            Case 73
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_073))
            Case 74
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_074))
            Case 75
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_075))
            Case 76
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_076))
            Case 77
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_077))
            Case 78
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_078))
            Case 79
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_079))
            Case 80
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_080))
            Case 81
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_081))
            Case 82
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_082))
            Case 83
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_083))
            Case 84
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_084))
            Case 85
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_085))
            Case 86
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_086))
            Case 87
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_087))
            Case 88
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_088))
            Case 89
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_089))
            Case 90
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_090))
            Case 91
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_091))
            Case 92
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_092))
            Case 93
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_093))
            Case 94
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_094))
            Case 95
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_095))
            Case 96
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_096))
            Case 97
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_097))
            Case 98
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_098))
            Case 99
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_099))
            Case 100
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_100))
            Case 101
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_101))
            Case 102
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_102))
            Case 103
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_103))
            Case 104
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_104))
            Case 105
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_105))
            Case 106
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_106))
            Case 107
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_107))
            Case 108
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_108))
            Case 109
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_109))
            Case 110
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_110))
            Case 111
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_111))
            Case 112
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_112))
            Case 113
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_113))
            Case 114
                resSozluk = New System.Resources.ResourceManager(GetType(s_sure_114))
            ' Zero, negative values and values above 114 all fall through to resources named after
            ' Sozluk itself, so an out-of-range sNo reads a different set rather than failing at
            ' this point.
            Case Else
                resSozluk = New System.Resources.ResourceManager(GetType(Sozluk))
        End Select

        ' Key layout, traced for aNo = 5: orderNo -1 gives "5.cnt"; orderNo 3 gives "5.3"; orderNo
        ' 3 with getDesc gives "5.3.desc". The & operator turns the integers into text, so a
        ' negative aNo such as -2 yields "-2.cnt".
        If orderNo < 0 Then
            Return resSozluk.GetString(aNo & ".cnt")
        ElseIf getDesc Then
            Return resSozluk.GetString(aNo & "." & orderNo & ".desc")
        Else
            ' orderNo 0 is accepted here and produces a key such as "5.0", though both table
            ' writers start at position 1.
            Return resSozluk.GetString(aNo & "." & orderNo)
        End If

    End Function

    ''' <summary>
    ''' Parses the "aNo.cnt" string with CInt; text that is not a number throws
    ''' InvalidCastException. The result becomes the loop bound in both table writers.
    ''' </summary>
    Public Shared Function AyetinKacKelimesiVar(ByVal sNo As Integer, ByVal aNo As Integer) As Integer
        Return CInt(GetSozlukStr(sNo, aNo))
    End Function

    ''' <summary>
    ''' Term at position orderNo, read from key "aNo.orderNo"; the table writers pass positions
    ''' starting at 1.
    ''' </summary>
    Public Shared Function GetKeyStr(ByVal sNo As Integer, ByVal aNo As Integer, ByVal orderNo As Integer) As String
        Return GetSozlukStr(sNo, aNo, orderNo)
    End Function

    ''' <summary>
    ''' Description for the same position, read from key "aNo.orderNo.desc", so it pairs with
    ''' GetKeyStr called with the same arguments.
    ''' </summary>
    Public Shared Function GetKeyDesc(ByVal sNo As Integer, ByVal aNo As Integer, ByVal orderNo As Integer) As String
        Return GetSozlukStr(sNo, aNo, orderNo, True)
    End Function

    ''' <summary>
    ''' Writes one table row per entry into an HtmlTextWriter: the position number, the term in
    ''' bold, then the description after a colon. Unlike the StringWriter version, it writes the
    ''' table tags even when the count is 0, producing an empty table.
    ''' </summary>
    Public Shared Sub AyetinTumMKelimeleriHTMLTable(ByVal Writer As System.Web.UI.HtmlTextWriter, ByVal sNo As Integer, ByVal aNo As Integer)
        With Writer
            Dim Adet As Integer
            ' The count is read before any markup is written, so a non-numeric count throws before
            ' the writer receives anything.
            Dim TumKelimeSayisi As Integer = AyetinKacKelimesiVar(sNo, aNo)
            .WriteLine("<table width=100% align=center>")
            ' Runs from 1 to the count inclusive, and with a count of 0 or less the body never
            ' runs. Including the count lookup above, a count of 3 makes 1 + 3 + 3 = 7 calls to
            ' GetSozlukStr.
            For Adet = 1 To TumKelimeSayisi
                ' Placeholders {0}, {1} and {2} receive the position, the term and the
                ' description; the strings are inserted into the HTML exactly as they come from
                ' the resources.
                .WriteLine("<tr valign=top><td align=right width=5%><b>{0}.</b></td><td width=30%><b>{1}</b></td><td>: {2}</td></tr>", Adet, GetKeyStr(sNo, aNo, Adet), GetKeyDesc(sNo, aNo, Adet))
            Next
            ' Written after the loop even when the loop ran zero times.
            .WriteLine("</table>")
        End With
    End Sub

    ''' <summary>
    ''' Writes the same rows as AyetinTumMKelimeleriHTMLTable but into a StringWriter, with borders
    ''' between rows, alternating shading and the term not set in bold.
    ''' </summary>
    Public Shared Sub AyetinTumMKelimeleriHTMLTableSW(ByVal sWriter As System.IO.StringWriter, ByVal sNo As Integer, ByVal aNo As Integer)
        Dim TumKelimeSayisi As Integer = AyetinKacKelimesiVar(sNo, aNo)
        ' Nothing at all is written when the count is 0 or negative, so the caller gets no table
        ' rather than an empty one.
        If TumKelimeSayisi > 0 Then
            With sWriter
                Dim Adet As Integer
                ' The doubled quotes inside the literal emit the quote marks around the inline
                ' style value.
                .WriteLine("<table width=100% align=center rules=rows border=1 bordercolor=#C8D0D0 style=""border-collapse:collapse;"">")
                For Adet = 1 To TumKelimeSayisi
                    ' Shading follows position parity: odd positions get the #E8E8E0 background
                    ' and even ones stay plain. For a count of 3, rows 1 and 3 are shaded and row
                    ' 2 is not.
                    If Adet Mod 2 = 0 Then
                        .WriteLine("<tr valign=top><td align=right width=5%><b>{0}.</b></td><td>{1}</td><td>: {2}</td></tr>", Adet, GetKeyStr(sNo, aNo, Adet), GetKeyDesc(sNo, aNo, Adet))
                    Else
                        .WriteLine("<tr valign=top bgcolor=#E8E8E0><td align=right width=5%><b>{0}.</b></td><td>{1}</td><td>: {2}</td></tr>", Adet, GetKeyStr(sNo, aNo, Adet), GetKeyDesc(sNo, aNo, Adet))
                    End If
                Next
                ' The closing tag is written only inside the count check, so it always matches the
                ' opening tag written above.
                .WriteLine("</table>")
            End With
        End If
    End Sub
End Class

''' <summary>
''' Empty type whose resources GetSozlukStr reads when sNo is 1.
''' </summary>
Public Class s_sure_001
End Class
