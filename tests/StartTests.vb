Imports System.IO
Imports System.Xml

''' <summary>
''' The start and what an unregistered user can do from the main window.
''' </summary>
<Collection("App")>
Public Class StartTests
    ''' <summary>
    ''' Shared fixture for the "App" collection, passed in by the constructor; its main window and
    ''' settings state carry over between the tests in this class.
    ''' </summary>
    Private ReadOnly App As AppFixture

    Public Sub New(ByVal app As AppFixture)
        Me.App = app
    End Sub

    ''' <summary>
    ''' Loads the settings file from disk again on every call and returns the text of the named
    ''' child of the xmlRSS root, or Nothing when that element is absent.
    ''' </summary>
    Private Function Setting(ByVal name As String) As String
        Dim x As New XmlDocument
        x.Load(Commander.FileRSS)
        Dim n As XmlNode = x.SelectSingleNode("/xmlRSS/" & name)
        Return If(n Is Nothing, Nothing, n.InnerText)
    End Function

    <Fact>
    Public Sub FirstStartWritesTheSettingsAndAsksToRegister()
        ' On first start the settings file must equal the blank template resource exactly,
        ' including the current version and an empty activation code.
        Assert.Equal(Commander.GetMYStr("blankDtRSS.xml"), App.SettingsAfterStart)
        Assert.Contains("<FrxVer>" & Commander.GetMyVer() & "</FrxVer>", App.SettingsAfterStart)
        Assert.Contains("<FrxAC></FrxAC>", App.SettingsAfterStart)
        ' The login window's labels arrive joined by "|": the title, then the register prompt.
        Assert.Equal("Türkçe Kur'an Meallerini Kıyasla|" & Commander.GetMYStr("strRegister.desc"), App.LoginLabels)
        Assert.False(App.Main.MenuStrip.Visible)
    End Sub

    <Fact>
    Public Sub LaterStartBringsAnOldSettingsFileToTheVersion()
        ' An old-format file with version 1.0 and no FrxURL element. The upgrade must raise the
        ' version, add the default address and keep the saved size of 10.
        File.WriteAllText(Commander.FileRSS, "<?xml version=""1.0"" encoding=""utf-8""?><xmlRSS><FrxVer>1.0</FrxVer><FrxName></FrxName><FrxMail></FrxMail><FrxAC></FrxAC><FrxSS>10</FrxSS></xmlRSS>")
        Commander.CheckMyRSSVersion()
        Assert.Equal(Commander.GetMyVer(), Setting("FrxVer"))
        Assert.Equal("www.verse-compare.example", Setting("FrxURL"))
        Assert.Equal("10", Setting("FrxSS"))
        ' Puts the blank template back so later tests begin from a known settings file.
        File.WriteAllText(Commander.FileRSS, Commander.GetMYStr("blankDtRSS.xml"))
    End Sub

    <Fact>
    Public Sub ActivationIsRefusedAndTheDialogStaysUsable()
        Dim okForBadMail, okForGoodMail, buttonsBack As Boolean
        ' The callback is registered before the modal ShowDialog below, so it drives the open
        ' dialog and ends by clicking Cancel; its results are kept in locals and checked only
        ' after ShowDialog returns.
        AppFixture.WhenOpen(Of LoginForm1)(Sub(l)
                                               l.FullnameTextBox.Text = "Ali Veli"
                                               l.EmailTextBox.Text = "ali.example"
                                               ' With no at sign in the address, OK stays disabled;
                                               ' once one is present, OK becomes enabled.
                                               okForBadMail = l.OK.Enabled
                                               l.EmailTextBox.Text = "ali@example.com"
                                               okForGoodMail = l.OK.Enabled
                                               l.OK.PerformClick()
                                               ' After the refused activation, both buttons must be
                                               ' usable again and the dialog must still be open.
                                               buttonsBack = l.OK.Enabled AndAlso l.Cancel.Enabled AndAlso l.Visible
                                               l.Cancel.PerformClick()
                                           End Sub)
        Dim login As New LoginForm1
        login.ShowDialog()
        Assert.False(okForBadMail)
        Assert.True(okForGoodMail)
        Assert.True(buttonsBack)
        ' The refusal saves no name and leaves the program unactivated.
        Assert.Equal("", Setting("FrxName"))
        Assert.False(Commander.AmIActivated())
    End Sub

    <Fact>
    Public Sub ConnectionDialogSavesTheAddressThatTheOnlineButtonsUse()
        Dim shown As String = Nothing
        Dim okWhenEmpty As Boolean
        ' The callback records the address the dialog shows, checks that an empty box disables OK,
        ' then saves a local address.
        AppFixture.WhenOpen(Of URLForm1)(Sub(u)
                                             shown = u.URLTextBox.Text
                                             u.URLTextBox.Text = ""
                                             okWhenEmpty = u.OK.Enabled
                                             u.URLTextBox.Text = "localhost:8080"
                                             u.OK.PerformClick()
                                         End Sub)
        App.Main.mnuConProb.PerformClick()
        Assert.Equal("www.verse-compare.example", shown)
        Assert.False(okWhenEmpty)
        Assert.Equal("localhost:8080", Setting("FrxURL"))
        Assert.Equal("http://localhost:8080/", Commander.GetMyUrl(True))
        ' The home button is pressed with the new address in place; the line after restores the
        ' default address for the other tests.
        App.Main.btn_Hme.PerformClick()
        Commander.SaveMyURL("www.verse-compare.example")
    End Sub

    <Fact>
    Public Sub FontSizeItemWritesTheStyleAndTheSetting()
        ' Choosing 16pt writes a style file with 16, 20 and 24pt sizes and saves "16". The 16 item
        ' becomes checked and the 12 item unchecked.
        App.Main.TS_FS_16.PerformClick()
        Dim css As String = File.ReadAllText(Commander.FileCSS)
        Assert.Contains("font-size: 16pt", css)
        Assert.Contains("font-size: 20pt", css)
        Assert.Contains("font-size: 24pt", css)
        Assert.Equal("16", Setting("FrxSS"))
        Assert.True(App.Main.TS_FS_16.Checked)
        Assert.False(App.Main.TS_FS_12.Checked)
    End Sub

    <Fact>
    Public Sub SuraTreeInBothOrders()
        Dim tree As TreeView = App.Main.TreeViewC
        ' In reading order, index 0 is a group of 75 entries and indexes 1 to 114 are the suras
        ' with their verses. Index 115 is the help node, giving 116 nodes.
        App.Main.OrderByQuran.PerformClick()
        Assert.Equal(116, tree.Nodes.Count)
        Assert.Equal(75, tree.Nodes(0).Nodes.Count)
        Assert.Equal("1/Fâtiha-6", tree.Nodes(0).Nodes(0).Text)
        Assert.Equal("1/Fâtiha", tree.Nodes(1).Text)
        Assert.Equal(7, tree.Nodes(1).Nodes.Count)
        Assert.Equal("114/Nâs", tree.Nodes(114).Text)
        Assert.Equal("YARDIM", tree.Nodes(115).Text)

        ' Alphabetical order keeps the 116 nodes but shows names with a zero-padded number. The
        ' tooltip then offers a switch back to reading order, which the last line restores.
        App.Main.OrderByABC.PerformClick()
        Assert.Equal(116, tree.Nodes.Count)
        Assert.Equal("Abese (080)", tree.Nodes(1).Text)
        Assert.Equal("Zümer (039)", tree.Nodes(114).Text)
        Assert.Equal(Commander.GetMYStr("strSortByOrder"), App.Main.OrderByChanger.ToolTipText)
        App.Main.OrderByQuran.PerformClick()
    End Sub

    <Fact>
    Public Sub BookTreeListsChaptersAndSubChapters()
        Dim tree As TreeView = App.Main.TreeViewTasavvuf
        ' The book tree holds a preface and two numbered chapters, and subchapters are numbered
        ' under their chapter, as in 1.2.
        Assert.Equal(3, tree.Nodes.Count)
        Assert.Equal("Önsöz", tree.Nodes(0).Text)
        Assert.Equal("1. İslâm'ın Özü", tree.Nodes(1).Text)
        Assert.Equal("1.2. Kulluk", tree.Nodes(1).Nodes(1).Text)
        Assert.Equal("2. Mutluluk", tree.Nodes(2).Text)
    End Sub
End Class
