Imports System.Text.RegularExpressions

''' <summary>
''' Reading: the verse view, the comparison, moving between verses, copying pages, search and
''' the book, through the main window's own handlers and the HTML that they hand to the panes.
''' </summary>
<Collection("App")>
Public Class ReadingTests
    Private ReadOnly App As AppFixture

    Public Sub New(ByVal app As AppFixture)
        Me.App = app
        ' xUnit builds a new instance for every test, so this click runs before each test against
        ' the one shared window.
        app.Main.OrderByQuran.PerformClick()
    End Sub

    Private Function Texts(ByVal nodes As TreeNodeCollection) As String
        ' Joins only the top-level node captions with ";", which gives strings such as
        ' "1/Fâtiha-6;1/Fâtiha-7".
        Return String.Join(";", nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
    End Function

    <Fact>
    Public Sub ChoosingAVerseShowsItsTextWordsAndTafsir()
        ' Selecting node (1,1), the second verse of Fâtiha, must update the window title, Lbl_1
        ' and both first tab captions.
        App.Main.TreeViewC.SelectedNode = App.Main.TreeViewC.Nodes(1).Nodes(1)
        Assert.Equal("1/Fâtiha-2 - Türkçe Kur'an Meallerini Kıyasla", App.Main.Text)
        Assert.Equal(App.Main.Text, App.Main.Lbl_1.Text)
        Assert.Equal("1/Fâtiha-2", App.Main.LTabPage1.Text)
        Assert.Equal("1/Fâtiha-2", App.Main.RTabPage1.Text)

        ' The page for 1.1 must carry the Arabic, the transliteration, word rows from the glossary
        ' and an Açıklama section with the tafsir.
        Dim verse As String = Commander.AyetGosterRG(1, 1)
        Assert.Contains("بِسْمِ اللَّهِ الرَّحْمَٰنِ الرَّحِيمِ", verse)
        Assert.Contains("Bismillâhirrahmânirrahîm", verse)
        Assert.Contains("<td>اللَّهِ</td><td>: Allah'ın</td>", verse)
        Assert.Contains("<b>Açıklama <br><br>", verse)
        Assert.Contains("Besmele, her işe", verse)

        ' Verse 1.3 has a word count of 0 and no tafsir, so the page must have neither a table nor
        ' an Açıklama section.
        Dim plain As String = Commander.AyetGosterRG(1, 3)
        Assert.Contains("Errahmânirrahîm", plain)
        Assert.DoesNotContain("<table", plain)
        Assert.DoesNotContain("Açıklama", plain)

        App.Main.TreeViewC.SelectedNode = App.Main.TreeViewC.Nodes(0).Nodes(1)
        Assert.Equal("2/Bakara-18", App.Main.LTabPage1.Text)
    End Sub

    <Fact>
    Public Sub ComparisonListsEveryTranslatorAndTheHidayetOnesOnHidayetVerses()
        Dim page As String = Commander.MealleriKiyaslaHTML(1, 4)
        ' Verse 1.4 gives 31 rows, and Abdullah Aydın is not among them.
        Assert.Equal(31, Regex.Matches(page, "<tr ").Count)
        Assert.Contains("<td>Adem Uğur</td><td>:</td><td>Hesap gününün Mâlikidir.</td>", page)
        Assert.DoesNotContain("Abdullah Aydın", page)

        Dim hidayet As String = Commander.MealleriKiyaslaHTML(1, 6)
        ' Verse 1.6 gives 48 rows, which is 17 more than 1.4. Abdullah Aydın and Bir Heyet are
        ' among the extra rows.
        Assert.Equal(48, Regex.Matches(hidayet, "<tr ").Count)
        Assert.Contains("<td>Abdullah Aydın</td><td>:</td><td>Bizi doğru yolda sabit kıl.</td>", hidayet)
        Assert.Contains("<td>Bir Heyet</td>", hidayet)
    End Sub

    <Fact>
    Public Sub PreviousAndNextMoveAmongSiblings()
        Assert.True(App.Main.tsOnceki.Image IsNot Nothing AndAlso App.Main.tsSonraki.Image IsNot Nothing)
        Dim sura As TreeNode = App.Main.TreeViewC.Nodes(1)
        App.Main.TreeViewC.SelectedNode = sura.Nodes(0)
        ' The first child has no previous sibling, so Önceki is off and Sonraki is on.
        Assert.False(App.Main.tsOnceki.Enabled)
        Assert.True(App.Main.tsSonraki.Enabled)
        App.Main.tsSonraki.PerformClick()
        Assert.Equal("1/Fâtiha-2", App.Main.TreeViewC.SelectedNode.Text)
        Assert.True(App.Main.tsOnceki.Enabled)
        App.Main.tsOnceki.PerformClick()
        Assert.Equal("1/Fâtiha-1", App.Main.TreeViewC.SelectedNode.Text)
        ' Nodes(6), the seventh child, must leave Sonraki disabled because it has no next sibling.
        App.Main.TreeViewC.SelectedNode = sura.Nodes(6)
        Assert.False(App.Main.tsSonraki.Enabled)
    End Sub

    <Fact>
    Public Sub CopyingThePagesOpensTabsWithTheirCaptions()
        App.Main.TreeViewC.SelectedNode = App.Main.TreeViewC.Nodes(1).Nodes(4)
        Dim left As Integer = App.Main.LeftTabControl.TabCount
        Dim right As Integer = App.Main.RightTabControl.TabCount
        ' One click adds a tab to each side, selects it and captions it with the current verse.
        ' NotSame shows that the right-hand tab is a new page rather than RTabPage1.
        App.Main.tsSave.PerformClick()
        Assert.Equal(left + 1, App.Main.LeftTabControl.TabCount)
        Assert.Equal(right + 1, App.Main.RightTabControl.TabCount)
        Assert.Equal("1/Fâtiha-5", App.Main.LeftTabControl.SelectedTab.Text)
        Assert.Equal("1/Fâtiha-5", App.Main.RightTabControl.SelectedTab.Text)
        Assert.NotSame(App.Main.RTabPage1, App.Main.RightTabControl.SelectedTab)
    End Sub

    <Fact>
    Public Sub SearchFoldsTurkishLettersAndReadsVerseLists()
        Dim tree As TreeView = App.Main.TreeViewC
        Assert.Equal(100, App.Main.SearchBox.Width)
        App.Main.SearchBox.Text = "rab"
        App.Main.btnSearchAll.PerformClick()
        Assert.Equal("1/Fâtiha-2;113/Felak-1;114/Nâs-1", Texts(tree.Nodes))
        ' "rab" and "RAB" must give the same three hits, so case does not matter.
        App.Main.SearchBox.Text = "RAB"
        App.Main.btnSearchAll.PerformClick()
        Assert.Equal("1/Fâtiha-2;113/Felak-1;114/Nâs-1", Texts(tree.Nodes))
        ' Plain "sirat" must still find verses 1.6 and 1.7. After the search, the title shows the
        ' search text.
        App.Main.SearchBox.Text = "sirat"
        App.Main.btnSearchAll.PerformClick()
        Assert.Equal("1/Fâtiha-6;1/Fâtiha-7", Texts(tree.Nodes))
        Assert.Equal("sirat - Türkçe Kur'an Meallerini Kıyasla", App.Main.Text)

        ' A leading ";" makes the text a verse list. "1-1~3" expands to verses 1.1, 1.2 and 1.3,
        ' and "112-2" adds a single verse.
        App.Main.SearchBox.Text = ";1-1~3;112-2"
        App.Main.btnSearchAll.PerformClick()
        Assert.Equal("1/Fâtiha-1;1/Fâtiha-2;1/Fâtiha-3;112/İhlâs-2", Texts(tree.Nodes))

        App.Main.SearchBox.Text = "a"
        App.Main.btnSearchAll.PerformClick()
        Assert.Equal(4, tree.Nodes.Count)
    End Sub

    <Fact>
    Public Sub ChoosingABookChapterShowsItsTextWithItsVerses()
        ' The book tree sits on CenterTab1, so that tab is shown before a chapter is selected.
        ' Switching back to CenterTab0 must keep the chapter caption on RTabPage1.
        App.Main.TabControlC.SelectedTab = App.Main.CenterTab1
        App.Main.TreeViewTasavvuf.SelectedNode = App.Main.TreeViewTasavvuf.Nodes(1).Nodes(0)
        App.Main.TabControlC.SelectedTab = App.Main.CenterTab0
        Assert.Equal("1.1. Allah'a Teslimiyet", App.Main.RTabPage1.Text)

        ' With Nothing and zeros, the page must have a helmet heading and a verse reference in
        ' bold italic followed by its text, and no "<<<" may remain.
        Dim page As String = Commander.GetMyKitapBolum("1.1. Allah'a Teslimiyet", Nothing, 0, 0)
        Assert.Contains("<p class=helmet>1.1. Allah'a Teslimiyet</p>", page)
        Assert.Contains("<b><i>1/Fâtiha-1: </i></b>", page)
        Assert.Contains("Övgü, bütün âlemlerin Rabbi olan Allah'adır.", page)
        Assert.DoesNotContain("<<<", page)

        Assert.Contains("Bu kitap", Commander.GetMyKitapBolum("Önsöz", Nothing, 0, 0))
        Assert.Contains("Gerçek mutluluk", Commander.GetMyKitapBolum("2. Mutluluk", Nothing, 0, 0))
    End Sub

    <Fact>
    Public Sub TafsirRendersItsVerseReference()
        ' The tafsir of 1.6 must include the first two quoted lines but not "Lem yelid", and no
        ' ">>>" may remain.
        Dim tafsir As String = Commander.GetTefsir(1, 6)
        Assert.Contains("Kul huvallâhu ehad", tafsir)
        Assert.Contains("Allâhus samed", tafsir)
        Assert.DoesNotContain("Lem yelid", tafsir)
        Assert.DoesNotContain(">>>", tafsir)
        ' A verse without tafsir gives an empty string here, not Nothing.
        Assert.Equal("", Commander.GetTefsir(1, 2))
    End Sub
End Class
