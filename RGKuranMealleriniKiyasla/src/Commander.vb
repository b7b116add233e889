Imports System.IO
Imports System.Text
Imports System.Xml

''' <summary>
''' Builds the HTML pages, tree views and text searches of a Quran translation comparison tool from
''' embedded resource strings, and keeps a small per-user XML settings file and a stylesheet under
''' My Documents. Verse text comes from the resource managers declared at the top and from external
''' translation, commentary and dictionary libraries. Each page builder writes its body between
''' ReturnHTMLHeader and ReturnHTMLCloser, which have to be called as a pair. Tree nodes carry
''' titles made by BaslikEkle, and GetMySureNoAndAyetNo, BringMySureOrAyet and GetMyKitapBolum parse
''' those same texts back into numbers, so the title formats and the parsers must change together.
''' CreateBlankDtRSS has to run before any settings reader or writer, and these reopen the file on
''' every call.
''' </summary>
Module Commander
    ''' <summary>
    ''' Twenty characters long, the same length that AmIActivated and SaveMyActtivationCode require
    ''' of an activation code.
    ''' </summary>
    Public Const blankACTCode As String = "01234567890123456789"
    ''' <summary>
    ''' Upper bound for every chapter loop and range check below; SureAdiNedir, SureNinKacAyetiVar
    ''' and AyetinLatincesiNedir test against the literal 115, which equals this plus one.
    ''' </summary>
    Public Const MaxSureNo As Integer = 114
    Public trEnc3 As System.Text.Encoding = System.Text.Encoding.UTF8
    Public trEnc2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(1254)
    ''' <summary>
    ''' The encoding used to read FileRSS in every settings method below.
    ''' </summary>
    Public trEnc As Encoding = System.Text.Encoding.UTF8
    ''' <summary>
    ''' Per-user folder that holds the settings XML and the generated stylesheet; CreateBlankDtRSS
    ''' creates it on first run.
    ''' </summary>
    Public baseFolderOfFiles As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\www.verse-compare.example\"
    Public FileRSS As String = baseFolderOfFiles & "dtRSS.xml"
    Public FileCSS As String = baseFolderOfFiles & "Style.css"
    ''' <summary>
    ''' Each manager reads the resource set tied to the given type: book chapters, this module's UI
    ''' and help strings, chapter metadata with transliterations, and Arabic verse text.
    ''' </summary>
    Public KurandakiIslamResources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ek_kurandaki_islam_tasavvuf_ve_mutluluk))
    Public NFResources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Commander))
    Public GlResources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(GlobalResources))
    Public ArabcaResources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Arabca2))

    'Hidayet Ayetleri
    Public HidayetAyetleri() As String = {"01-006", "02-018", "02-027", "02-046", "02-120", "02-156", "02-157",
                                          "02-213", "03-020", "03-073", "03-101", "04-058", "04-175", "05-016",
                                          "05-035", "06-036", "06-087", "06-088", "06-154", "07-040", "07-181",
                                          "10-007", "10-025", "10-026", "10-035", "11-029", "12-108", "13-021",
                                          "13-022", "13-025", "13-027", "13-036", "16-009", "16-121", "17-015",
                                          "18-017", "18-110", "20-075", "20-082", "22-024", "23-060", "24-042",
                                          "25-057", "25-071", "26-078", "28-056", "29-005", "29-023", "29-026",
                                          "29-069", "30-008", "30-031", "31-015", "32-013", "32-024", "33-021",
                                          "34-006", "35-018", "38-044", "39-017", "39-018", "39-023", "39-054",
                                          "40-013", "40-038", "40-066", "41-033", "41-054", "42-013", "42-047",
                                          "43-014", "47-005", "50-008", "51-050", "70-032"}

    'Secde Ayetleri
    Private SecdeAyetleri() As String = {"07-206", "13-015", "16-049", "17-107", "19-058", "22-018", "25-060", "27-025",
                                         "32-015", "38-024", "41-037", "53-062", "84-021", "96-019"}

    ''' <summary>
    ''' Looks up a book resource string and returns "" when the key is missing; the %img_root%
    ''' placeholder becomes the image folder path, and the text then goes through
    ''' ChangeMyStringToMyArray so embedded verse references are expanded.
    ''' </summary>
    Public Function GetKurandakiIslamStr(ByRef sName As String, Optional defaultValue As String = Nothing) As String
        Dim a As String = KurandakiIslamResources.GetString(sName)
        If a Is Nothing Then
            Return ""
        End If
        Return ChangeMyStringToMyArray(a.Replace("%img_root%", GetMyImName("")))
    End Function

    ''' <summary>
    ''' Reads a UI or help string and runs it through ChangeMyStringToMyArray, which turns a missing
    ''' key (Nothing) into "".
    ''' </summary>
    Public Function GetMYStr(ByRef sName As String, Optional defaultValue As String = Nothing) As String
        Dim a As String = NFResources.GetString(sName)
        Return ChangeMyStringToMyArray(a)
    End Function

    ''' <summary>
    ''' Turns resource text into HTML: blank lines become &lt;br&gt;&lt;br&gt;, and each
    ''' &lt;&lt;&lt;refs&gt;&gt;&gt; block is replaced by the rendered verses it lists (see
    ''' RetunMyArray). Example: "Intro &lt;&lt;&lt;2-255&gt;&gt;&gt; end" splits into "Intro " and
    ''' "2-255&gt;&gt;&gt; end"; the second part yields refs "2-255", handed over as ";2-255", which
    ''' renders verse 2:255, followed by " end". A &lt;&lt;&lt; with no matching &gt;&gt;&gt; leaves
    ''' data(1) missing and throws. With useP, each double break becomes a paragraph close and a
    ''' justified reopen.
    ''' </summary>
    Public Function ChangeMyStringToMyArray(ByVal myString As String, Optional ByVal useP As Boolean = False) As String
        If myString Is Nothing Then
            Return ""
        End If
        ' Removes the blank line after a closing heading tag so headings are not followed by an
        ' extra break.
        myString = myString.Replace("</h2>" & vbCrLf & vbCrLf, "</h2>")
        myString = myString.Replace("</h3>" & vbCrLf & vbCrLf, "</h3>")
        myString = myString.Replace("</h4>" & vbCrLf & vbCrLf, "</h4>")
        myString = myString.Replace("</h5>" & vbCrLf & vbCrLf, "</h5>")
        myString = myString.Replace("</h6>" & vbCrLf & vbCrLf, "</h6>")
        ' Longest runs are replaced first: doing two CRLFs first would turn four line breaks into
        ' <br><br><br><br> instead of one <br><br>.
        myString = myString.Replace(vbCrLf & vbCrLf & vbCrLf & vbCrLf, "<br><br>")
        myString = myString.Replace(vbCrLf & vbCrLf & vbCrLf, "<br><br>")
        myString = myString.Replace(vbCrLf & vbCrLf, "<br><br>")
        ' A break that directly follows a reference block goes back to a plain newline, so the
        ' rendered verses are not followed by an extra empty line.
        myString = myString.Replace(">>><br><br>", ">>>" & vbCrLf)

        Dim arySStr() As String = Split(myString, "<<<")
        If arySStr.Length > 1 Then
            Dim MyWriter As New StringWriter
            Dim i As Integer
            Dim data As String()
            With MyWriter
                .WriteLine("{0}", arySStr(0))
                For i = 1 To arySStr.Length - 1
                    data = Split(arySStr(i), ">>>")
                    ' The leading ";" produces an empty first element in RetunMyArray's split, and
                    ' that element is skipped because it has no separator.
                    .WriteLine("{0}", RetunMyArray(";" & data(0), False))
                    .WriteLine("{0}", data(1))
                Next
            End With
            If useP Then
                Return MyWriter.ToString.Replace("<br><br><br><br>", "<br><br>").Replace("<br><br>", "</p>" & vbCrLf & "<p align=justify>")
            Else
                Return MyWriter.ToString.Replace("<br><br><br><br>", "<br><br>")
            End If
        Else
            Return myString
        End If
    End Function

    ''' <summary>
    ''' Returns Nothing when the key is missing; callers such as SureNinKacAyetiVar and
    ''' FillTreeViewAsSureler convert the result directly.
    ''' </summary>
    Public Function GetTasavvufGlobalStr(ByRef sName As String, Optional defaultValue As String = Nothing) As String
        Return GlResources.GetString(sName)
    End Function

    ''' <summary>
    ''' Hides angle brackets as %3c and %3e; HttpDecoder restores them, while HttpDeployEncoder
    ''' turns the same codes into HTML entities.
    ''' </summary>
    Public Function HttpEncoder(ByVal str As String) As String
        str = Replace(str, "<", "%3c")
        str = Replace(str, ">", "%3e")
        Return str
    End Function
    ''' <summary>
    ''' Nothing gives "". Bare LF becomes CRLF before the bracket codes are restored.
    ''' </summary>
    Public Function HttpDecoder(ByVal str As String) As String
        If Not str Is Nothing Then
            str = Replace(str, vbLf, vbCrLf)
            str = Replace(str, "%3c", "<")
            str = Replace(str, "%3e", ">")
        Else
            str = ""
        End If
        Return str
    End Function
    ''' <summary>
    ''' Prepares stored text for HTML output: the bracket codes become &amp;lt; and &amp;gt; so they
    ''' show as text, and a typographic right quote becomes a plain apostrophe.
    ''' </summary>
    Public Function HttpDeployEncoder(ByVal str As String) As String
        If Not str Is Nothing Then
            str = Replace(str, vbLf, vbCrLf)
            str = Replace(str, "%3c", "&lt;")
            str = Replace(str, "%3e", "&gt;")
            str = Replace(str, "’", "'")
        Else
            str = ""
        End If
        Return str
    End Function
    ''' <summary>
    ''' Reverses only the &amp;lt; and &amp;gt; entities; other entities stay as they are.
    ''' </summary>
    Public Function HttpDeployDecoder(ByVal str As String) As String
        If Not str Is Nothing Then
            str = Replace(str, "&lt;", "<")
            str = Replace(str, "&gt;", ">")
        Else
            str = ""
        End If
        Return str
    End Function
    ''' <summary>
    ''' Gives 0 for DBNull, Nothing or any value IsNumeric rejects, so the tree parsers can feed it
    ''' arbitrary text. Numeric values are converted with CType, so a number outside the Integer
    ''' range raises an overflow exception.
    ''' </summary>
    Public Function MInt(ByVal str As Object) As Integer
        If Not IsDBNull(str) Then
            If Not IsNothing(str) Then
                If IsNumeric(str) Then
                    Return CType(str, Integer)
                End If
            End If
        End If
        Return 0
    End Function

    ''' <summary>
    ''' CR and LF are replaced separately, so a CRLF pair becomes two &lt;br&gt; tags.
    ''' </summary>
    Public Function data2write(ByVal Data As String) As String
        Data = Replace(Data, vbCr, "<br>")
        Data = Replace(Data, vbLf, "<br>")
        Return Data
    End Function

    ''' <summary>
    ''' Folds text for accent-insensitive matching: lowercase first so the replacements only need
    ''' lowercase letters, then Turkish letters map to plain ASCII and apostrophes are dropped, e.g.
    ''' "Şükür'ü" becomes "sukuru". Search code folds both the query and the text with it.
    ''' </summary>
    Public Function myReplacer(ByVal Str As String) As String
        Str = Str.ToLower
        Str = Str.Replace("â", "a")
        Str = Str.Replace("î", "i")
        Str = Str.Replace("ı", "i")
        Str = Str.Replace("ö", "o")
        Str = Str.Replace("û", "u")
        Str = Str.Replace("ü", "u")
        Str = Str.Replace("ç", "c")
        Str = Str.Replace("ğ", "g")
        Str = Str.Replace("ş", "s")
        Str = Str.Replace("'", "")
        Return Str
    End Function

    ''' <summary>
    ''' Normalises apostrophe variants, removes tabs and line breaks, then halves runs of spaces
    ''' three times, so a run of up to eight spaces shrinks to one (8, 4, 2, 1) while longer runs
    ''' keep more than one.
    ''' </summary>
    Public Function data2mytransfer(ByVal Data As String) As String
        Data = Replace(Data, "´", "'")
        Data = Replace(Data, "‘", "'")
        Data = Replace(Data, "’", "'")
        Data = Replace(Data, vbTab, "")
        Data = Replace(Data, vbCr, "")
        Data = Replace(Data, vbLf, "")
        Data = Data.Replace("  ", " ")
        Data = Data.Replace("  ", " ")
        Data = Data.Replace("  ", " ")
        Return Data
    End Function

    ''' <summary>
    ''' Backslashes are doubled first so the backslashes added by the later replacements are not
    ''' doubled again. Quotes become hex escapes (Hex(34) gives \x22, Hex(39) gives \x27). Every
    ''' line ending style is reduced to CR and then written as \n, so CRLF yields a single \n.
    ''' </summary>
    Public Function EscapeStringJS(ByVal a As String, Optional closer As Char = """"c) As String
        a = a.Replace("\", "\\")
        a = a.Replace("""", "\x" & Hex(AscW(""""c)))
        a = a.Replace("'", "\x" & Hex(AscW("'"c)))
        a = a.Replace(Chr(0), "\0")
        a = a.Replace(vbCrLf, vbCr)
        a = a.Replace(vbLf, vbCr)
        a = a.Replace(vbCr, "\n")
        Return a
    End Function

    ''' <summary>
    ''' Arabic resource keys have the form "chapter.verse", e.g. "2.255".
    ''' </summary>
    Public Function AyetinArabcasi(ByVal sNo As Integer, ByVal aNo As Integer) As String
        Return ArabcaResources.GetString(sNo & "." & aNo)
    End Function
    ''' <summary>
    ''' Builds a key such as "k_2_255" for chapter 2, verse 255.
    ''' </summary>
    Public Function BirAyetinXMLParametresi(ByRef sNo As Integer, ByRef aNo As Integer) As String
        Return "k_" & sNo & "_" & aNo
    End Function
    ''' <summary>
    ''' Chapter names are stored under "N.title" for N from 1 to 114; any other number gives "".
    ''' </summary>
    Public Function SureAdiNedir(ByRef sNo As Integer) As String
        If (sNo > 0 And sNo < 115) Then
            Return GetTasavvufGlobalStr(sNo & ".title")
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Verse counts are stored under "N.ayet_adeti"; the loops over all verses throughout this
    ''' module take their upper bound from here.
    ''' </summary>
    Public Function SureNinKacAyetiVar(ByRef sNo As Integer) As Integer
        If (sNo > 0 And sNo < 115) Then
            Return CType(GetTasavvufGlobalStr(sNo & ".ayet_adeti"), Integer)
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Produces the node and page titles that the parsers read back: (2, 255) gives "2/Name-255";
    ''' (2, 0) gives "2/Name"; (2, 0, True) gives "Name (002)", with a three-digit padded number at
    ''' the end so the Right(…, 5) parse recovers it.
    ''' </summary>
    Public Function BaslikEkle(ByRef sNo As Integer, ByRef aNo As Integer, Optional ByVal sortbyName As Boolean = False) As String
        If aNo > 0 Then
            Return sNo & "/" & SureAdiNedir(sNo) & "-" & aNo
        Else
            If sortbyName Then
                Return SureAdiNedir(sNo) & " (" & Right("000" & sNo, 3) & ")"
            Else
                Return sNo & "/" & SureAdiNedir(sNo)
            End If
        End If
    End Function
    ''' <summary>
    ''' Transliterations share the chapter resource set under "chapter.verse" keys.
    ''' </summary>
    Public Function AyetinLatincesiNedir(ByRef sNo As Integer, ByRef aNo As Integer) As String
        If (sNo > 0 And sNo < 115) Then
            Return GetTasavvufGlobalStr(sNo & "." & aNo)
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Always reads translation number 1 from the translations library; that source is the
    ''' reference used by page rendering, searching and duplicate checks.
    ''' </summary>
    Public Function AyetinTercumesiNedir(ByVal SureNo As Integer, ByRef AyetNo As Integer) As String
        Return RG.MeallerLibrary.Mealler.GetMealStr(1, SureNo, AyetNo)
    End Function

    ''' <summary>
    ''' Linear scan of HidayetAyetleri; each entry is split into its two-digit chapter and
    ''' three-digit verse, e.g. "13-027" gives 13 and 27.
    ''' </summary>
    Public Function AyetHidayetAyetiMi(ByVal sNo As Integer, ByVal aNo As Integer) As Boolean
        Dim i, j, k As Integer
        For i = 0 To HidayetAyetleri.Length - 1
            k = MInt(Left(HidayetAyetleri(i), 2))
            j = MInt(Right(HidayetAyetleri(i), 3))
            If sNo = k And aNo = j Then
                Return True
            End If
        Next
        Return False 'ikisin de uymadıysa
    End Function
    ''' <summary>
    ''' Same scan as AyetHidayetAyetiMi, over SecdeAyetleri.
    ''' </summary>
    Public Function AyetSecdeAyetiMi(ByVal sNo As Integer, ByVal aNo As Integer) As Boolean
        Dim i, j, k As Integer
        For i = 0 To SecdeAyetleri.Length - 1
            k = MInt(Left(SecdeAyetleri(i), 2))
            j = MInt(Right(SecdeAyetleri(i), 3))
            If sNo = k And aNo = j Then
                Return True
            End If
        Next
        Return False 'ikisin de uymadıysa
    End Function
    ''' <summary>
    ''' Called with "" to get the image folder itself, ending in a backslash, which replaces
    ''' %img_root% in resource texts.
    ''' </summary>
    Public Function GetMyImName(ByVal MyImageName As String) As String
        Return Application.StartupPath & "\imgs\" & MyImageName
    End Function

    ''' <summary>
    ''' Opens the document, the body and the nCHelp div, leaving all three open so callers can
    ''' append content; ReturnHTMLCloser closes them in reverse order. The stylesheet link points at
    ''' FileCSS, the file SaveMyFontStyles rewrites, so font changes reach every page. The title is
    ''' written as given, without HTML escaping.
    ''' </summary>
    Public Sub ReturnHTMLHeader(ByVal MWriter As StringWriter, ByVal myTitle As String, Optional showBesmele As Boolean = False)
        With MWriter
            .WriteLine("<!doctype html public ""-//w3c//dtd html 4.0 transitional//en"">")
            .WriteLine("<html>")
            .WriteLine("<head>")
            .WriteLine("<meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"" />")
            .WriteLine("<meta name=""vs_targetSchema"" content=""http://schemas.microsoft.com/intellisense/ie5"" />")

            .WriteLine("<title>{0}</title>", myTitle)

            .WriteLine("<base target=""_blank"">")
            .WriteLine("<link href=""{0}"" rel=stylesheet>", FileCSS)

            .WriteLine("</head>")
            .WriteLine("<body>")

            .WriteLine("<div id=""nCHelp"">")
            .WriteLine("<p class=helmet>{0}</p>", myTitle)
            If showBesmele Then
                .WriteLine("<p><b>{0}</b></p>", GetMYStr("Besmele"))
            End If

            .WriteLine("<A name=""TopOfPage""></A>")
        End With
    End Sub
    Public Sub ReturnHTMLCloser(ByVal MWriter As StringWriter)
        With MWriter
            .WriteLine("</div>")
            .WriteLine("</body>")
            .WriteLine("</html>")
        End With
    End Sub

    ''' <summary>
    ''' Produces a minimal page whose body repeats the title.
    ''' </summary>
    Public Function RenderDownloadData(ByVal myTitle As String) As String
        Dim MWriter As New StringWriter
        ReturnHTMLHeader(MWriter, myTitle, False)
        With MWriter
            .WriteLine("{0}", myTitle)
        End With
        ReturnHTMLCloser(MWriter)
        Return MWriter.ToString
    End Function

    ''' <summary>
    ''' Renders one UI resource as a page: the title comes from resName and the body from resName
    ''' &amp; ".desc". Only help0 and help1 get a leading image. The body has already gone through
    ''' ChangeMyStringToMyArray before %img_root% is replaced.
    ''' </summary>
    Public Function RenderOneResxOnHTML(ByVal resName As String) As String

        Dim MWriter As New StringWriter
        Dim myTitle As String = GetMYStr(resName)
        ReturnHTMLHeader(MWriter, myTitle, False)
        With MWriter
            If resName = "help0" Then
                .WriteLine("<img src=""{0}"" align=left vspace=5 hspace=5>", GetMyImName("kt_34_1.jpg"))
            ElseIf resName = "help1" Then
                .WriteLine("<img src=""{0}"" align=left vspace=5 hspace=5>", GetMyImName("ayet_sozlugu.jpg"))
            End If
            .WriteLine("{0}", GetMYStr(resName & ".desc").Replace("%img_root%", GetMyImName("")))
        End With
        ReturnHTMLCloser(MWriter)
        Return MWriter.ToString
    End Function

    ''' <summary>
    ''' Parses a chapter-tree node title back into numbers. "2/Name-255" splits on "/", the verse is
    ''' taken from the last "-" piece, so a name containing "-" still parses, and the result is 2
    ''' and 255. For "2/Name" the last piece is not numeric, so ayetNo keeps the value the caller
    ''' passed in. A title without "/" is the sorted form "Name (002)": Right(5) gives "(002)",
    ''' which becomes 2, and ayetNo is set to -1. my_text is rebuilt through BaslikEkle, so a sorted
    ''' title comes back in the "2/Name" form.
    ''' </summary>
    Public Sub GetMySureNoAndAyetNo(ByVal selStr As String, ByRef my_text As String, ByRef sureNo As Integer, ByRef ayetNo As Integer)
        Dim arySStr() As String = Split(selStr, "/")
        If arySStr.Length = 2 Then
            sureNo = MInt(arySStr(0))
            Dim ayetNoS As String
            Dim arySubSStr() As String = Split(arySStr(1), "-")
            ayetNoS = arySubSStr(arySubSStr.Length - 1)
            If IsNumeric(ayetNoS) Then
                ayetNo = CType(ayetNoS, Integer)
            End If
        Else
            ayetNo = -1
            sureNo = MInt(Right(selStr, 5).Replace("(", "").Replace(")", "").Trim)
        End If
        my_text = BaslikEkle(sureNo, ayetNo)
    End Sub

    ''' <summary>
    ''' Same parsing as GetMySureNoAndAyetNo, but ayetNo starts at 0 here, so a chapter title
    ''' without a numeric verse part falls through AyetGosterRG to the whole-chapter page.
    ''' </summary>
    Public Function BringMySureOrAyet(ByVal selStr As String) As String
        Dim arySStr() As String = Split(selStr, "/")
        If arySStr.Length = 2 Then
            Dim sureNo As Integer = MInt(arySStr(0))
            Dim ayetNo As Integer
            Dim ayetNoS As String
            Dim arySubSStr() As String = Split(arySStr(1), "-")
            ayetNoS = arySubSStr(arySubSStr.Length - 1)
            If IsNumeric(ayetNoS) Then
                ayetNo = CType(ayetNoS, Integer)
            End If
            Return AyetGosterRG(sureNo, ayetNo)
        Else
            Dim sureNo As Integer = MInt(Right(selStr, 5).Replace("(", "").Replace(")", "").Trim)
            Return SureGosterRG(sureNo)
        End If
    End Function

    ''' <summary>
    ''' Key ".cnt" gives the chapter count; key "i.cnt" gives the subsection count of chapter i.
    ''' Index 0 is added as a plain heading with no number and no children. The "i. " and "i.j. "
    ''' prefixes are what GetMyKitapBolum parses.
    ''' </summary>
    Public Sub FillTreeViewAsKitap(ByVal myTree As TreeView)
        myTree.Nodes.Clear()
        Dim kitapMax As Integer = MInt(GetKurandakiIslamStr(".cnt"))
        Dim TM As TreeNode
        Dim i, j, bolumSayisi As Integer

        For i = 0 To kitapMax
            If i > 0 Then
                TM = myTree.Nodes.Add(i & ". " & GetKurandakiIslamStr(i.ToString))
                bolumSayisi = MInt(GetKurandakiIslamStr(i & ".cnt"))
                If bolumSayisi > 0 Then
                    For j = 1 To bolumSayisi
                        TM.Nodes.Add(i & "." & j & ". " & GetKurandakiIslamStr(i & "." & j))
                    Next
                End If
            Else
                TM = myTree.Nodes.Add(GetKurandakiIslamStr(i.ToString))
            End If
        Next
    End Sub

    'Kitaptan gelen yazilarin HTMLleri
    Public Function GetMyKitapBolum(ByVal selStr As String, ByRef my_text As String, ByRef bolumNo As Integer, ByRef altBolumNo As Integer) As String
        Dim myDesc As String
        Dim arySStr() As String = Split(selStr, ".", 3)

        Dim myTExt As String
        If arySStr.Length > 2 Then
            bolumNo = MInt(arySStr(0))
            altBolumNo = MInt(arySStr(1))
        Else
            bolumNo = MInt(arySStr(0))
            altBolumNo = 0
        End If

        If altBolumNo > 0 Then
            myTExt = bolumNo & "." & altBolumNo & ". " & GetKurandakiIslamStr(bolumNo & "." & altBolumNo)
            myDesc = GetKurandakiIslamStr(bolumNo & "." & altBolumNo & ".desc")
        Else
            myTExt = bolumNo & ". " & GetKurandakiIslamStr(bolumNo.ToString)
            myDesc = GetKurandakiIslamStr(bolumNo & ".desc")
        End If

        my_text = myTExt
        Dim MyWriter As New StringWriter

        ReturnHTMLHeader(MyWriter, myTExt)
        With MyWriter
            .Write(myDesc)
        End With
        ReturnHTMLCloser(MyWriter)
        Return MyWriter.ToString
    End Function

    'Yardim Menusu
    Public Sub FillTreeViewAsHelp(ByVal myTree As TreeView)
        Dim yardimMax As Integer = CType(GetMYStr("help.cnt"), Integer)
        Dim i As Integer
        For i = 0 To yardimMax - 1
            myTree.Nodes.Add(GetMYStr("help" & i))
        Next
    End Sub

    Public Function RenderOneHelpRow(ByVal nodeIndex As Integer) As String
        Return RenderOneResxOnHTML("help" & nodeIndex)
    End Function

    Public Sub FillTreeViewAsOnline(ByVal myTree As TreeView)
        ' Links are numbered from 1 under "link.N" keys, and a missing or non-numeric "link.cnt"
        ' gives no nodes. Like the help tree, this one is appended to rather than cleared.
        Dim linkMax As Integer = MInt(GetMYStr("link.cnt"))
        Dim j As Integer
        For j = 1 To linkMax
            myTree.Nodes.Add(j & ". " & GetMYStr("link." & j))
        Next
    End Sub

    ''' <summary>
    ''' Builds the chapter tree: first a shortcut branch with the HidayetAyetleri verses, then every
    ''' chapter with one child per verse, then a final "YARDIM" node. The Do…Loop Until checks only
    ''' after its body runs, so HidayetAyetleri must contain at least one entry.
    ''' </summary>
    Public Sub FillTreeViewAsSureler(ByVal myTree As TreeView, Optional SortByName As Boolean = True)
        myTree.Nodes.Clear()

        Dim tN As TreeNode 'Baslik'ya gelen pointer objemiz
        Dim tNA As TreeNode = myTree.Nodes.Add("Hidayet Ayetleri (Kısayol)")
        Dim mAyet As String
        Dim gAyet, myPos, subP As Integer
        Dim k As Integer
        Do
            mAyet = HidayetAyetleri(k)
            tN = tNA.Nodes.Add(BaslikEkle(MInt(Left(mAyet, 2)), MInt(Right(mAyet, 3))))
            k += 1
        Loop Until k = HidayetAyetleri.Length
        If SortByName Then
            ' For each alphabetical position 1..114, every chapter's "N.alf" value is checked,
            ' which is 114 × 114 resource lookups, and the chapters are added in alphabetical
            ' order. Each "N.alf" must hold a number, since CInt fails on Nothing or text.
            For myPos = 1 To MaxSureNo
                For gAyet = 1 To MaxSureNo
                    Dim a As Integer = CInt(GetTasavvufGlobalStr(gAyet & ".alf"))
                    If a = myPos Then
                        ' Sorted chapter nodes use the "Name (NNN)" form, which the parsers
                        ' recognise by the missing "/".
                        tNA = myTree.Nodes.Add(BaslikEkle(gAyet, 0, True))
                        For subP = 1 To SureNinKacAyetiVar(gAyet)
                            tN = tNA.Nodes.Add(BaslikEkle(gAyet, subP))
                        Next
                    End If
                Next
            Next
            tN = myTree.Nodes.Add("YARDIM")
        Else
            For gAyet = 1 To MaxSureNo
                tN = myTree.Nodes.Add(BaslikEkle(gAyet, 0))
                For subP = 1 To SureNinKacAyetiVar(gAyet)
                    tNA = tN.Nodes.Add(BaslikEkle(gAyet, subP))
                Next
            Next
            tN = myTree.Nodes.Add("YARDIM")
        End If
    End Sub

    ''' <summary>
    ''' Chapter 0 shows the first help page; numbers outside 0..114 give "". Chapters 1 and 9 are
    ''' not preceded by the besmele paragraph. Every verse is rendered with translation 1.
    ''' </summary>
    Public Function SureGosterRG(ByVal SureNo As Integer) As String
        Dim MyString As String
        Dim i As Integer

        If SureNo < 0 Or SureNo > MaxSureNo Then
            Return ""
        Else
            If SureNo = 0 Then
                MyString = RenderOneHelpRow(0)
            Else
                Dim MyWriter As New StringWriter

                Dim MyTitle As String = SureAdiNedir(SureNo)
                ReturnHTMLHeader(MyWriter, MyTitle)

                If SureNo <> 1 And SureNo <> 9 Then
                    MyWriter.WriteLine("<p class=besmele>{0}</p>", GetMYStr("Besmele"))
                End If

                For i = 1 To SureNinKacAyetiVar(SureNo)
                    RenderStyledAyet(MyWriter, SureNo, i, AyetinTercumesiNedir(SureNo, i))
                Next

                ReturnHTMLCloser(MyWriter)
                MyString = MyWriter.ToString
            End If
        End If
        Return MyString
    End Function
    ''' <summary>
    ''' Each verse is built as a title line, a transliteration line, the translation text and a
    ''' double break. It is written to a scratch writer first and then copied into sWriter as one
    ''' line. An empty AyetMeali makes it fetch translation 1.
    ''' </summary>
    Public Sub RenderStyledAyet(ByVal sWriter As StringWriter, ByVal SureNo As Integer, ByVal AyetNo As Integer, Optional ByVal AyetMeali As String = "", Optional ByVal showTitle As Boolean = True)
        If AyetMeali = "" Then
            AyetMeali = AyetinTercumesiNedir(SureNo, AyetNo)
        End If
        Dim MyWriter As New StringWriter
        With MyWriter
            If showTitle Then
                .Write("<div class=myGreen align=justify><span><b><i>{0}: </i></b></span>", BaslikEkle(SureNo, AyetNo))
            End If
            .Write("<span class=myGreen><b><i>{0}</i></b></span></div>", AyetinLatincesiNedir(SureNo, AyetNo))
            .Write("{0}", AyetMeali)
            .WriteLine("<br><br>")
        End With
        sWriter.WriteLine("{0}", MyWriter.ToString)
    End Sub
    ''' <summary>
    ''' AyetNo 0 or less falls back to the whole-chapter page. Otherwise the page shows, in order,
    ''' the besmele, the Arabic text, the transliteration, the word table that the dictionary
    ''' library writes straight into MyWriter, and the commentary from GetTefsir.
    ''' </summary>
    Public Function AyetGosterRG(ByVal SureNo As Integer, ByVal AyetNo As Integer) As String
        If AyetNo <= 0 Then
            Return SureGosterRG(SureNo)
        Else
            'Sure ve Ayet Gostermek
            Dim MyWriter As New StringWriter
            Dim MyTitle As String = BaslikEkle(SureNo, AyetNo)
            ReturnHTMLHeader(MyWriter, MyTitle, True)

            Dim MyWriter2 As New StringWriter
            With MyWriter2
                .WriteLine("<p align=center class=""arabic""><b>{0}</b></p>", AyetinArabcasi(SureNo, AyetNo))
                .WriteLine("<p>")
                .WriteLine("<div class=myGreen><b><i>{0}</i></b></div>", AyetinLatincesiNedir(SureNo, AyetNo))
                .WriteLine("</p>")
            End With
            MyWriter.WriteLine("{0}", MyWriter2.ToString)

            RG.TorleLio.Sozluk.AyetinTumMKelimeleriHTMLTableSW(MyWriter, SureNo, AyetNo)
            MyWriter.WriteLine("{0}", GetTefsir(SureNo, AyetNo))
            ReturnHTMLCloser(MyWriter)
            Return MyWriter.ToString
        End If
    End Function
    ''' <summary>
    ''' Returns "" when the commentary library has nothing for the verse. Otherwise it builds a bold
    ''' heading: with useTitle2 the heading text is filled with the chapter name and verse number in
    ''' place of %SureAdi% and %AyetNo%. The commentary body then goes through
    ''' ChangeMyStringToMyArray, so its &lt;&lt;&lt;…&gt;&gt;&gt; references render as verses
    ''' inline.
    ''' </summary>
    Public Function GetTefsir(ByVal sNo As Integer, ByVal aNo As Integer, Optional ByVal useTitle2 As Boolean = False) As String
        Dim myData As String = RG.TefsirData.Tefsir.GetTefsirStr(sNo, aNo)
        If Not myData Is Nothing Then
            Dim mt As String = ""

            If useTitle2 Then
                mt = mt & "<p><b>" & GetTasavvufGlobalStr("strAyetAciklama").Replace("%SureAdi%", SureAdiNedir(sNo)).Replace("%AyetNo%", aNo.ToString) & " <br><br>"
            Else
                mt = mt & "<p><b>" & GetTasavvufGlobalStr("strAciklama") & " <br><br>"
            End If
            mt = mt & GetTasavvufGlobalStr("strBesmele") & " </b></p>"

            mt = mt & "<p align=justify>"
            mt = mt & ChangeMyStringToMyArray(myData)
            mt = mt & "</p>"

            Return mt
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Builds one table row per translation of the verse. Source 1 is highlighted as BestFind;
    ''' sources 2 through TamMeallerSayisi alternate, with even numbers shaded. Only for verses in
    ''' HidayetAyetleri, the extra sources numbered from 101 follow, with odd numbers shaded, so 101
    ''' is gray, 102 plain and 103 gray again.
    ''' </summary>
    Public Function MealleriKiyaslaHTML(ByVal SureNo As Integer, ByVal AyetNo As Integer) As String
        Dim MyWriter As New StringWriter

        Dim MyTitle As String = BaslikEkle(SureNo, AyetNo)
        ReturnHTMLHeader(MyWriter, MyTitle, True)

        Dim k, l As Integer
        With MyWriter
            .Write("<table style=""border-collapse:collapse;"" cellspacing=0 width=100% rules=rows border=1>")
            .Write("<tr valign=top class=""BestFind""><td>{0}</td><td>:</td><td>{1}</td></tr>", RG.MeallerLibrary.Mealler.GetMealOwner(1), AyetinTercumesiNedir(SureNo, AyetNo))
            For k = 2 To RG.MeallerLibrary.Mealler.TamMeallerSayisi
                If k Mod 2 = 0 Then
                    .Write("<tr valign=top class=""GrayFind""><td>{0}</td><td>:</td><td>{1}</td></tr>", RG.MeallerLibrary.Mealler.GetMealOwner(k), RG.MeallerLibrary.Mealler.GetMealStr(k, SureNo, AyetNo))
                Else
                    .Write("<tr valign=top><td>{0}</td><td>:</td><td>{1}</td></tr>", RG.MeallerLibrary.Mealler.GetMealOwner(k), RG.MeallerLibrary.Mealler.GetMealStr(k, SureNo, AyetNo))
                End If
            Next
            If AyetHidayetAyetiMi(SureNo, AyetNo) Then
                For l = 101 To (100 + RG.MeallerLibrary.Mealler.HidayetIlaveMeallerSayisi)
                    If l Mod 2 = 1 Then
                        .Write("<tr valign=top class=""GrayFind""><td>{0}</td><td>:</td><td>{1}</td></tr>", RG.MeallerLibrary.Mealler.GetMealOwner(l), RG.MeallerLibrary.Mealler.GetMealStr(l, SureNo, AyetNo))
                    Else
                        .Write("<tr valign=top><td>{0}</td><td>:</td><td>{1}</td></tr>", RG.MeallerLibrary.Mealler.GetMealOwner(l), RG.MeallerLibrary.Mealler.GetMealStr(l, SureNo, AyetNo))
                    End If
                Next
            End If
            .Write("</table>")
        End With
        ReturnHTMLCloser(MyWriter)
        Return MyWriter.ToString
    End Function

    ''' <summary>
    ''' Compares every pair of verses once: the inner loops start at the next verse of the same
    ''' chapter or at verse 1 of a later chapter. Pairs whose trimmed transliterations are equal are
    ''' counted, and the pairs among them whose translation-1 texts differ are written out as well.
    ''' The last two lines give the number of equal pairs and then the number with differing
    ''' translations.
    ''' </summary>
    Public Sub RenderAyniAyet(ByVal MWriter As StringWriter)
        Dim foundAyetCnt, differentAyetCnt As Integer
        With MWriter
            Dim mI, mJ As Integer
            Dim mAyetP, mAyetC As String
            Dim sV, sM As Integer
            Dim mTrcmP, mTrcmC As String
            For mI = 1 To MaxSureNo
                For mJ = 1 To SureNinKacAyetiVar(mI)
                    mAyetP = AyetinLatincesiNedir(mI, mJ)
                    mTrcmP = AyetinTercumesiNedir(mI, mJ)

                    For sV = mI To MaxSureNo
                        If mI = sV Then
                            sM = mJ + 1
                        Else
                            sM = 1
                        End If
                        For sM = sM To SureNinKacAyetiVar(sV)
                            mAyetC = AyetinLatincesiNedir(sV, sM)
                            If mAyetP.Trim = mAyetC.Trim And Not (mI = sV And mJ = sM) Then
                                mTrcmC = AyetinTercumesiNedir(sV, sM)
                                foundAyetCnt += 1
                                If mTrcmP.Trim <> mTrcmC.Trim Then
                                    differentAyetCnt += 1
                                    .WriteLine("<div class=""myGreen""><b>{0}, {1}</b> {2}</div>", BaslikEkle(mI, mJ), BaslikEkle(sV, sM), mAyetC)
                                    .WriteLine("<div>{0}</div>", mTrcmP)
                                    .WriteLine("<div>{0}</div><br />", mTrcmC)
                                End If
                            End If
                        Next
                    Next
                Next
            Next
            .WriteLine("<div><i>{0}</i></div>", foundAyetCnt)
            .WriteLine("<div><i>{0}</i></div>", differentAyetCnt)
        End With
    End Sub

    ''' <summary>
    ''' A query starting with ";" is a list of references: ";2-255;3-18~20" adds nodes 2:255, 3:18,
    ''' 3:19 and 3:20. The empty first element and any part without a numeric chapter are skipped,
    ''' and verse numbers go through MInt. Any other query is folded with myReplacer and matched as
    ''' a substring of the folded transliteration or translation 1 of every verse.
    ''' </summary>
    Public Sub SearchQ(ByVal myTree As TreeView, ByVal qx As String)
        If Left(qx, 1) = ";" Then
            Dim aryStr() As String = Split(qx, ";")
            Dim i As Integer
            Dim sSip() As String
            Dim mS As Integer
            Dim ayetStr As String
            Dim aryAyetNos() As String
            Dim kAyetNo, fAyetNo As Integer
            For i = 0 To aryStr.Length - 1
                sSip = Split(aryStr(i), "-")
                If sSip.Length = 2 AndAlso IsNumeric(sSip(0)) Then
                    mS = CType(sSip(0), Integer)
                    ayetStr = sSip(1)
                    aryAyetNos = Split(ayetStr, "~")
                    kAyetNo = 0
                    fAyetNo = 0
                    kAyetNo = MInt(aryAyetNos(0))
                    If aryAyetNos.Length = 2 Then
                        fAyetNo = MInt(aryAyetNos(1))
                    Else
                        fAyetNo = kAyetNo
                    End If
                    Dim j As Integer
                    For j = kAyetNo To fAyetNo
                        myTree.Nodes.Add(BaslikEkle(mS, j))
                    Next
                End If
            Next
        Else
            qx = myReplacer(qx)
            Dim mI, mJ As Integer
            Dim mAyetP, mAyetC As String
            Dim mTrcmP, mTrcmC As String
            For mI = 1 To MaxSureNo
                For mJ = 1 To SureNinKacAyetiVar(mI)
                    mAyetP = AyetinLatincesiNedir(mI, mJ)
                    mTrcmP = AyetinTercumesiNedir(mI, mJ)
                    mAyetC = myReplacer(mAyetP)
                    mTrcmC = myReplacer(mTrcmP)
                    If InStr(mTrcmC, qx) > 0 Or InStr(mAyetC, qx) > 0 Then
                        myTree.Nodes.Add(BaslikEkle(mI, mJ))
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Builds a results page for a plain-text query. With OnlyLocale only translation 1 is
    ''' searched; otherwise the transliteration is searched too. Matching uses the folded texts when
    ''' useMyReplacer is set, and highlighting replaces the query string inside the texts as
    ''' displayed. At the end, every %keyCnt% in the page is replaced by the number of matching
    ''' verses.
    ''' </summary>
    Public Function SearchQ(ByVal qx As String, ByVal OnlyLocale As Boolean, Optional useMyReplacer As Boolean = True) As String
        Dim MyAyetCount As Integer
        Dim mTS As New StringWriter
        Dim mI, mJ As Integer
        Dim mAyetP, mAyetC As String
        Dim mTrcmP, mTrcmC As String
        Dim myOriginal As String
        With mTS
            If useMyReplacer Then
                myOriginal = myReplacer(qx)
            Else
                myOriginal = qx
            End If
            ReturnHTMLHeader(mTS, GetMYStr("strKeyword") & " : " & qx)
            .WriteLine("<table cellspacing=2 cellpadding=2 width=100% align=center border=0 style=""border-collapse:collapse;"">")
            .WriteLine("<tr height=25><td bgcolor=""#607080"" style=""border:groove 2px #90A0B0;""><b>{0}</b></td></tr>", GetMYStr("strTotal"))
            .WriteLine("<tr valign=top>")
            .WriteLine("<td><br>")
            For mI = 1 To MaxSureNo
                For mJ = 1 To SureNinKacAyetiVar(mI)
                    mAyetP = AyetinLatincesiNedir(mI, mJ)
                    mTrcmP = AyetinTercumesiNedir(mI, mJ)
                    If useMyReplacer Then
                        mAyetC = myReplacer(mAyetP)
                        mTrcmC = myReplacer(mTrcmP)
                    Else
                        mAyetC = mAyetP
                        mTrcmC = mTrcmP
                    End If
                    If OnlyLocale Then
                        If InStr(mTrcmC, myOriginal) > 0 Then
                            .WriteLine("<p>")
                            mTrcmP = mTrcmP.Replace(myOriginal, "<SPAN class=""BlueFind""><b>" & myOriginal & "</b></SPAN>")
                            .WriteLine("<div><b><i>{0} :</i></b> {1}</div>", BaslikEkle(mI, mJ), mTrcmP)
                            .WriteLine("</p>")
                            MyAyetCount = MyAyetCount + 1
                        End If
                    Else
                        If InStr(mTrcmC, myOriginal) > 0 Or InStr(mAyetC, myOriginal) > 0 Then
                            .WriteLine("<p>")
                            mAyetP = mAyetP.Replace(myOriginal, "<SPAN class=""GoldFind""><b>" & myOriginal & "</b></SPAN>")
                            .WriteLine("<div><b><i>{0}</i></b></div>", BaslikEkle(mI, mJ))
                            .WriteLine("<div class=""myGreen""><i>{0}</i></div>", mAyetP)
                            mTrcmP = mTrcmP.Replace(myOriginal, "<SPAN class=""BlueFind""><b>" & myOriginal & "</b></SPAN>")
                            .WriteLine("<div>{0}</div>", mTrcmP)
                            .WriteLine("</p>")
                            MyAyetCount = MyAyetCount + 1
                        End If
                    End If
                Next
            Next
            .WriteLine("</td>")
            .WriteLine("</tr>")
            .WriteLine("</table>")
            If useMyReplacer Then
                ReturnHTMLCloser(mTS)
            End If
        End With
        Return mTS.ToString.Replace("%keyCnt%", MyAyetCount.ToString)
    End Function

    Public Function GetMyVer() As String
        Return GetMYStr("strMyVersion")
    End Function

    ''' <summary>
    ''' Every settings getter reads FileRSS again and selects one child of /xmlRSS; if the file or
    ''' the element is missing, the load or the InnerText access throws.
    ''' </summary>
    Public Function GetMyActCode() As String
        Dim sR As New StreamReader(FileRSS, trEnc, True)
        Dim strXML As New XmlDocument
        strXML.Load(sR)
        sR.Close()
        Return strXML.SelectSingleNode("/xmlRSS/FrxAC").InnerText
    End Function
    ''' <summary>
    ''' When the stored FrxVer differs from the version resource, the file is rewritten with the new
    ''' version. An FrxURL element is added after FrxSS if none exists. The edits are plain text
    ''' replacements on InnerXml, and the space added before "?" in the declaration is the only
    ''' other change.
    ''' </summary>
    Public Sub CheckMyRSSVersion()
        Dim sR As New StreamReader(FileRSS, trEnc, True)
        Dim strXML As New XmlDocument
        strXML.Load(sR)
        Dim XMLStr As String = strXML.InnerXml
        sR.Close()
        Dim strVER As String = strXML.SelectSingleNode("/xmlRSS/FrxVer").InnerText
        If GetMyVer() <> strVER Then
            XMLStr = XMLStr.Replace("<FrxVer>" & strVER & "</FrxVer>", "<FrxVer>" & GetMyVer() & "</FrxVer>")

            If InStr(XMLStr, "FrxURL") <= 0 Then
                XMLStr = XMLStr.Replace("</FrxSS>", "</FrxSS>" & vbCrLf & "<FrxURL>www.verse-compare.example</FrxURL>")
            End If

            XMLStr = XMLStr.Replace("encoding=""utf-8""?", "encoding=""utf-8"" ?")

            ' StreamWriter without an encoding writes UTF-8, which matches trEnc used by the
            ' readers.
            Dim sW As New StreamWriter(FileRSS)
            sW.Write(XMLStr)
            sW.Close()
        End If
    End Sub

    Public Function GetMyUrl(Optional getFullURL As Boolean = True) As String
        Dim sR As New StreamReader(FileRSS, trEnc, True)
        Dim strXML As New XmlDocument
        strXML.Load(sR)
        sR.Close()
        If getFullURL Then
            Return "http://" & strXML.SelectSingleNode("/xmlRSS/FrxURL").InnerText & "/"
        Else
            Return strXML.SelectSingleNode("/xmlRSS/FrxURL").InnerText
        End If
    End Function
    ''' <summary>
    ''' Swaps the URL by text replacement of the whole element built from the currently stored
    ''' value; if that exact text is not found, the file is written back unchanged.
    ''' </summary>
    Public Sub SaveMyURL(ByVal newURL As String)
        Dim sR As New StreamReader(FileRSS, trEnc, True)
        Dim XMLStr As String = sR.ReadToEnd
        sR.Close()
        XMLStr = XMLStr.Replace("<FrxURL>" & GetMyUrl(False) & "</FrxURL>", "<FrxURL>" & newURL & "</FrxURL>")
        Dim sW As New StreamWriter(FileRSS)
        sW.Write(XMLStr)
        sW.Close()
    End Sub


    Public Function GetMyName() As String
        Dim sR As New StreamReader(FileRSS, trEnc, True)
        Dim strXML As New XmlDocument
        strXML.Load(sR)
        sR.Close()
        Return strXML.SelectSingleNode("/xmlRSS/FrxName").InnerText
    End Function

    Public Function GetMyMail() As String
        Dim sR As New StreamReader(FileRSS, trEnc, True)
        Dim strXML As New XmlDocument
        strXML.Load(sR)
        sR.Close()
        Return strXML.SelectSingleNode("/xmlRSS/FrxMail").InnerText
    End Function

    ''' <summary>
    ''' Values of 6 or less, including the 0 that MInt gives for non-numeric text, fall back to size
    ''' 8.
    ''' </summary>
    Public Function GetMyFontSize() As Integer
        Dim sR As New StreamReader(FileRSS, trEnc, True)
        Dim strXML As New XmlDocument
        strXML.Load(sR)
        sR.Close()
        Dim ss As Integer = MInt(strXML.SelectSingleNode("/xmlRSS/FrxSS").InnerText)
        If ss > 6 Then
            Return ss
        Else
            Return 8
        End If
    End Function

    ''' <summary>
    ''' Only the length of the stored code is checked: exactly 20 characters counts as activated.
    ''' </summary>
    Public Function AmIActivated() As Boolean
        Dim aCode As String = GetMyActCode()
        If aCode.Length = 20 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Writes the settings template from resources only when the file does not exist, creating the
    ''' folder first, so an existing file is never overwritten.
    ''' </summary>
    Public Sub CreateBlankDtRSS()
        If Not (File.Exists(FileRSS)) Then
            If Not (Directory.Exists(baseFolderOfFiles)) Then
                Directory.CreateDirectory(baseFolderOfFiles)
            End If
            Dim xmlStr As String = GetMYStr("blankDtRSS.xml")
            Dim sW As New StreamWriter(FileRSS)
            sW.Write(xmlStr)
            sW.Close()
        End If
    End Sub
    ''' <summary>
    ''' Codes of any length other than 20 are ignored. Only empty elements are filled, so once a
    ''' name, mail or code is stored, later calls leave it unchanged.
    ''' </summary>
    Public Sub SaveMyActtivationCode(ByVal fullName As String, ByVal email As String, ByVal actCode As String)
        If actCode.Length = 20 Then
            Dim sR As New StreamReader(FileRSS, trEnc, True)
            Dim XMLStr As String = sR.ReadToEnd
            sR.Close()
            XMLStr = XMLStr.Replace("<FrxName></FrxName>", "<FrxName>" & fullName & "</FrxName>")
            XMLStr = XMLStr.Replace("<FrxMail></FrxMail>", "<FrxMail>" & email & "</FrxMail>")
            XMLStr = XMLStr.Replace("<FrxAC></FrxAC>", "<FrxAC>" & actCode & "</FrxAC>")

            Dim sW As New StreamWriter(FileRSS)
            sW.Write(XMLStr)
            sW.Close()
        End If
    End Sub

    ''' <summary>
    ''' Reads the current FrxSS text by splitting on its tags, so the file must contain that
    ''' element, and writes the new size back. It then regenerates the stylesheet from the
    ''' "MyStyles_0" template, which has three sizes: for 10 these are 10, 14 and 18.
    ''' </summary>
    Public Sub SaveMyFontStyles(ByVal newFontSize As Integer)
        Dim MyCSS As String
        Dim sR As New StreamReader(FileRSS, trEnc, True)
        Dim XMLStr As String = sR.ReadToEnd
        sR.Close()
        Dim currentSS As String = Split(Split(XMLStr, "<FrxSS>")(1), "</FrxSS>")(0)
        XMLStr = XMLStr.Replace("<FrxSS>" & currentSS & "</FrxSS>", "<FrxSS>" & newFontSize & "</FrxSS>")

        Dim sW As New StreamWriter(FileRSS)
        sW.Write(XMLStr)
        sW.Close()

        MyCSS = GetMYStr("MyStyles_0")
        MyCSS = MyCSS.Replace("%size1%", newFontSize.ToString)
        MyCSS = MyCSS.Replace("%size2%", (newFontSize + 4).ToString)
        MyCSS = MyCSS.Replace("%size3%", (newFontSize + 8).ToString)

        Dim sWB As New StreamWriter(FileCSS)
        sWB.Write(MyCSS)
        sWB.Close()

    End Sub

    ''' <summary>
    ''' Renders a ";"-separated reference list such as "2-255;3-18~20" as styled verses, with a "~"
    ''' range covering both ends. Parts that do not split into exactly two pieces are skipped, but a
    ''' non-numeric number in a kept part makes CType throw. With fromSearch the verses are wrapped
    ''' in a full page titled with the advanced-search result string.
    ''' </summary>
    Public Function RetunMyArray(ByVal myArray As String, ByVal fromSearch As Boolean, Optional ByVal mySeperator As String = "-") As String
        Dim mS As New StringWriter
        Dim aryStr() As String = Split(myArray, ";")

        Dim sSip() As String
        Dim mS1 As Integer
        Dim ayetStr As String
        Dim aryAyetNos() As String
        Dim kAyetNo, fAyetNo As Integer

        With mS
            If fromSearch Then
                ReturnHTMLHeader(mS, GetMYStr("strAdvSrchResult"))
            End If
            Dim i, j As Integer
            For i = 0 To aryStr.Length - 1
                sSip = Split(aryStr(i), mySeperator)
                If sSip.Length = 2 Then
                    mS1 = CType(sSip(0), Integer)
                    ayetStr = sSip(1)
                    aryAyetNos = Split(ayetStr, "~")
                    kAyetNo = 0
                    fAyetNo = 0
                    kAyetNo = CType(aryAyetNos(0), Integer)
                    If aryAyetNos.Length = 2 Then
                        fAyetNo = CType(aryAyetNos(1), Integer)
                    Else
                        fAyetNo = kAyetNo
                    End If
                    For j = kAyetNo To fAyetNo
                        RenderStyledAyet(mS, mS1, j, AyetinTercumesiNedir(mS1, j))
                    Next
                End If
            Next
            If fromSearch Then
                ReturnHTMLCloser(mS)
            End If
        End With
        Return mS.ToString
    End Function

End Module
