' Runs the main comparison window, where choosing a node in the TreeViewC tree fills two web
' browser panes: the left pane gets AyetGosterRG and the right pane gets MealleriKiyaslaHTML for
' the parsed sure and ayet numbers. Load runs in a fixed order: it sizes the splitters, prepares
' or checks the RSS file, checks activation, fills both trees and then syncs the font menu.
' LoadTree and FontChecker read the checked states of the ordering and font menu items back out,
' so these states act as the stored settings. A search replaces the contents of TreeViewC until
' LoadTree runs again. The copy, select-all and print commands each act on the pane their menu
' belongs to.
Imports RG.MeallerLibrary
Imports RG.TorleLio
Imports RG.TefsirData

Imports System.Web
Imports System.IO.IsolatedStorage
Imports System.IO


Public Class MealleriKiyaslaExplorer

    ''' <summary>
    ''' Text shown in the window title. Load sets it, and the tree selection handlers pass it to the
    ''' lookup routines before they call SetMyText.
    ''' </summary>
    Private my_text As String
    ''' <summary>
    ''' Checks activation before LoadTree runs, so a user who is not activated sees the login dialog
    ''' before the trees are filled.
    ''' </summary>
    Private Sub MealleriKiyasla_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResizeMe()

        ' A missing RSS file is created blank. An existing one only has its version checked.
        If Not IO.File.Exists(FileRSS) Then
            CreateBlankDtRSS()
            ' Blocks the UI thread for a second, then processes pending window messages so the
            ' form can repaint before the next step.
            Threading.Thread.Sleep(1000)
            Application.DoEvents()
        Else
            CheckMyRSSVersion()
        End If
        'CHECK SERVICE ACTIVATION

        UserCheck()
        Threading.Thread.Sleep(1000)
        Application.DoEvents()

        LoadTree()

        FontChecker()

        ' Each browser gets its own context menu, so the copy and select commands always target
        ' that pane.
        LeftWebBrowser1.ContextMenuStrip = LWebBrowser1SagMenu
        RightWebBrowser1.ContextMenuStrip = RWebBrowser1SagMenu
        my_text = "www.quran-compare.example"
    End Sub

    ''' <summary>
    ''' Counts the ayets of meal 21 whose text contains any of the "doğru yol" variants or any of
    ''' the "kılavuz"/"rehberlik" variants, and writes one table row with the meal owner and both
    ''' counts into the right pane.
    ''' </summary>
    Private Sub GokerReport()
        Dim strR As New System.IO.StringWriter

        With strR
            .Write("<table>")
            Dim iMeal As Integer = 21 'meal id
            Dim iDoğruyol As Integer = 0
            Dim iKılavuz As Integer = 0

            ' Walks every sure from 1 to MaxSureNo and every ayet that Commander reports for it.
            For iSure As Integer = 1 To MaxSureNo
                For iAyet As Integer = 1 To Commander.SureNinKacAyetiVar(iSure)
                    Dim strData As String = Mealler.GetMealStr(iMeal, iSure, iAyet)
                    Dim iResult1 As Integer = 0
                    If strData <> "" Then
                        ' The phrases are joined with Or, so each counter rises at most once per
                        ' ayet. An ayet containing both "doğru yol" and "rehberlik" adds 1 to each
                        ' counter.
                        If InStr(strData, "doğru yol") > 0 Or _
                           InStr(strData, "dogru yol") > 0 Or _
                           InStr(strData, "dosdoğru yol") > 0 Or _
                           InStr(strData, "dosdoğru bir yol") > 0 Or _
                           InStr(strData, "dosdogru yol") > 0 Then iDoğruyol += 1
                        If InStr(strData, "kılavuz") > 0 Or _
                           InStr(strData, "klavuz") > 0 Or _
                           InStr(strData, "rehberlik") > 0 Then iKılavuz += 1
                    Else
                        ' An ayet with an empty meal text is listed as a "<br>M: 21 - S: x - A: y"
                        ' line. The write goes through String.Format, so these lines come before
                        ' the final row.
                        .Write("<br>M: {0} - S: {1} - A: {2} ", iMeal, iSure, iAyet)
                    End If

                Next
            Next
            .Write("<tr><td>{0}</td><td>{1}</td><td>{2}</td></tr>", Mealler.GetMealOwner(iMeal), iDoğruyol, iKılavuz)
            .Write("</table>")
        End With
        RightWebBrowser1.DocumentText = strR.ToString
    End Sub

#Region "Menu ve Toolbar Kodları"

    Private Sub UserCheck()
        ' The activation result decides between the help page with the login dialog and the normal
        ' start pages.
        Dim strIni As Boolean = AmIActivated()


        If strIni = False Then
            ' A user who is not activated gets help row -1, a hidden menu strip and a modal
            ' LoginForm1. Execution resumes only after that dialog closes.
            RightWebBrowser1.DocumentText = RenderOneHelpRow(-1)
            MenuStrip.Visible = False


            Dim URLForm1 As New LoginForm1
            URLForm1.ShowDialog()
            Threading.Thread.Sleep(1000)
            Application.DoEvents()

        Else
            Application.DoEvents()
            ' The %img_root% placeholder in the resource HTML is replaced with the path from
            ' GetMyImName, so image references resolve.
            LeftWebBrowser1.DocumentText = RenderOneResxOnHTML("strTeblig14022006").Replace("%img_root%", GetMyImName(""))
            RightWebBrowser1.DocumentText = RenderOneResxOnHTML("strHidayetGizlendi")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both trees. This also restores the sure list after a search has replaced it.
    ''' </summary>
    Private Sub tsReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReset.Click
        LoadTree()
    End Sub
    ''' <summary>
    ''' Builds the title as "prefix - application title", or the application title alone when the
    ''' prefix is empty. For example, "abc" gives "abc - " followed by the FormMain.text resource.
    ''' The title goes to both the form caption and Lbl_1.
    ''' </summary>
    Private Sub SetMyText(ByVal priString As String)
        Dim CMD As String
        Lbl_1.Text = ""
        If priString <> "" Then
            CMD = priString + " - " + GetMYStr("FormMain.text", Nothing)
        Else
            CMD = GetMYStr("FormMain.text", Nothing)
        End If

        Me.Text = CMD
        Lbl_1.Text = CMD

    End Sub
    ''' <summary>
    ''' Picks splitter positions from which panels are collapsed. The right container always gets
    ''' 200. The left container gets width minus 200 when the right Panel2 is hidden, and half the
    ''' width minus 100 when both sides are shown. A 1000-pixel form gives 500 - 100 = 400.
    ''' </summary>
    Private Sub ResizeMe()

        If SplitContainerR.Panel2Collapsed Then
            SplitContainerL.SplitterDistance = Me.Width - 200
            SplitContainerR.SplitterDistance = 200
        ElseIf SplitContainerL.Panel1Collapsed Then
            SplitContainerR.SplitterDistance = 200

        Else
            SplitContainerL.SplitterDistance = MInt(Me.Width / 2) - 100
            SplitContainerR.SplitterDistance = 200
        End If
    End Sub

    ''' <summary>
    ''' Must call ResizeMe after changing Panel1Collapsed, because ResizeMe picks its branch from
    ''' that flag.
    ''' </summary>
    Public Sub CollapseLeftPannel(ByVal collapse As Boolean)
        If collapse Then
            SplitContainerL.Panel1Collapsed = True
        Else
            SplitContainerL.Panel1Collapsed = False
        End If
        ResizeMe()
    End Sub

#Region "Font Formatter"
    Private Sub TS_FS_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_FS_8.Click
        FontSet(8)
    End Sub
    Private Sub TS_FS_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_FS_10.Click
        FontSet(10)
    End Sub

    Private Sub TS_FS_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_FS_12.Click
        FontSet(12)
    End Sub
    Private Sub TS_FS_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_FS_16.Click
        FontSet(16)
    End Sub

    Private Sub TS_FS_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_FS_20.Click
        FontSet(20)
    End Sub

    ''' <summary>
    ''' Saves the size first, so that FontChecker reads back the stored value rather than the
    ''' clicked one.
    ''' </summary>
    Private Sub FontSet(ByVal newFontSize As Integer)
        SaveMyFontStyles(newFontSize)
        FontChecker()
    End Sub

    ''' <summary>
    ''' Clears all five size checks, then checks the one that matches the stored size. A stored size
    ''' other than 8, 10, 12, 16 or 20 leaves none checked. Refreshing the browsers lets the pages
    ''' pick up the new size.
    ''' </summary>
    Private Sub FontChecker()
        Dim CMD As Integer
        CMD = GetMyFontSize()
        TS_FS_8.Checked = False
        TS_FS_10.Checked = False
        TS_FS_12.Checked = False
        TS_FS_16.Checked = False
        TS_FS_20.Checked = False


        If CMD = 8 Then
            TS_FS_8.Checked = True
        ElseIf CMD = 10 Then
            TS_FS_10.Checked = True
        ElseIf CMD = 12 Then
            TS_FS_12.Checked = True
        ElseIf CMD = 16 Then
            TS_FS_16.Checked = True
        ElseIf CMD = 20 Then
            TS_FS_20.Checked = True
        End If

        LeftWebBrowser1.Refresh()
        RightWebBrowser1.Refresh()
    End Sub
#End Region

    ''' <summary>
    ''' The dialog result is not inspected. Cancelling leaves FileName empty, so nothing loads. A
    ''' chosen file opens in the right pane through a file URI, and its full path becomes the tab
    ''' caption.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim FileName As String
        Dim myDialog As New System.Windows.Forms.OpenFileDialog
        myDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        myDialog.Filter = "Text Files (*.html)|*.html"
        myDialog.ShowDialog(Me)
        FileName = myDialog.FileName

        If FileName <> "" Then
            RightWebBrowser1.Url = New System.Uri(FileName)
            RightTabControl.SelectedTab = RTabPage1
            RTabPage1.Text = FileName
        End If
    End Sub

    ''' <summary>
    ''' Writes the right pane's current DocumentText to the chosen file through StreamWriter, which
    ''' uses UTF-8 by default. An empty FileName after a cancel skips the write.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Dim FileName As String
        Dim myDialog As New System.Windows.Forms.SaveFileDialog
        myDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        myDialog.Filter = "HTML Dosyası (*.html)|*.html"
        myDialog.ShowDialog(Me)
        FileName = myDialog.FileName

        If FileName <> "" Then
            Dim outFile As New System.IO.StreamWriter(FileName)
            outFile.Write(RightWebBrowser1.DocumentText)
            outFile.Close()
        End If
    End Sub


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows URLForm1 modally, then pauses and pumps messages, as the Load steps do.
    ''' </summary>
    Private Sub mnuConProb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConProb.Click
        Dim URLForm1 As New URLForm1
        URLForm1.ShowDialog()
        Threading.Thread.Sleep(1000)
        Application.DoEvents()
    End Sub
#End Region

#Region "Online Toolbar"
    Private Sub VersionCheck_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionCheck.Click
        ' Relies on GetMyUrl(True) ending in a path separator, because page names are appended
        ' directly. The current version goes in the mVer query value.
        WebBrowserTodaysVerse.Url = New System.Uri(GetMyUrl(True) + "site_versiyon_kontrol.aspx?NoTemplate=1&mVer=" + GetMyVer())
    End Sub

    Private Sub btnFacebook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFacebook.Click
        WebBrowserTodaysVerse.Url = New System.Uri("http://www.facebook.com/groups/tezekkur/")
    End Sub

#Region "Right Select Tab"
    Private Sub RightTabControl_Selecting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles RightTabControl.Selecting
    End Sub

    ''' <summary>
    ''' Tab index 1 is the online tab: it loads the online menu HTML and hides the left panel to
    ''' give the page room. Any other tab restores the left panel only when the center tab is at
    ''' index 0, which keeps the two tab controls consistent.
    ''' </summary>
    Private Sub RightTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightTabControl.SelectedIndexChanged
        If RightTabControl.SelectedIndex = 1 Then
            WebBrowserTodaysVerse.DocumentText = RenderOneResxOnHTML("strOnlineMenu")
            CollapseLeftPannel(True)
        Else
            If TabControlC.SelectedIndex = 0 Then
                CollapseLeftPannel(False)
            Else
                CollapseLeftPannel(True)
            End If

        End If
    End Sub


    Private Sub btn_Hme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hme.Click
        WebBrowserTodaysVerse.Url = New System.Uri(GetMyUrl(True))
    End Sub

    Private Sub btnIhtar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIhtar.Click
        WebBrowserTodaysVerse.Url = New System.Uri(GetMyUrl(True) + "default.aspx?pid=49674")
    End Sub

    Private Sub btn_RSS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_RSS.Click
        WebBrowserTodaysVerse.Url = New System.Uri(GetMyUrl(True) + "kurani_kerim_anketleri.aspx")
    End Sub

    Private Sub btn_FAQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_FAQ.Click
        WebBrowserTodaysVerse.Url = New System.Uri(GetMyUrl(True) + "site_faq.aspx?NoTemplate=1")
    End Sub

    Private Sub btn_ContactUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ContactUs.Click
    End Sub
#End Region

#End Region

#Region "Cut Module"
    Private Sub SelectAllOfLeftBrowser()
        ' ExecCommand needs a loaded document. Document is Nothing before the browser has any
        ' content.
        LeftWebBrowser1.Document.ExecCommand("SelectAll", False, 0)
    End Sub
    Private Sub SelectAllOfRightBrowser()
        RightWebBrowser1.Document.ExecCommand("SelectAll", False, 0)
    End Sub
    Private Sub TS_SelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_SelAll.Click
        SelectAllOfLeftBrowser()
    End Sub
    Private Sub TS_SelAll2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_SelAll2.Click
        SelectAllOfRightBrowser()
    End Sub

    Private Sub SelectAll_L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAll_L2.Click
        SelectAllOfLeftBrowser()
    End Sub

    Private Sub SelectAll_R2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAll_R2.Click
        SelectAllOfRightBrowser()
    End Sub

    Private Sub CopyLeft()
        LeftWebBrowser1.Document.ExecCommand("Copy", False, 0)
    End Sub

    Private Sub CopyRight()
        RightWebBrowser1.Document.ExecCommand("Copy", False, 0)
    End Sub


    ''' <summary>
    ''' Selects all, copies, waits half a second, then clears the selection, so the pane does not
    ''' stay highlighted after the copy.
    ''' </summary>
    Private Sub CopyLeftAll()
        SelectAllOfLeftBrowser()
        CopyLeft()
        Threading.Thread.Sleep(500)
        LeftWebBrowser1.Document.ExecCommand("Unselect", False, 0)
    End Sub

    Private Sub CopyRightAll()
        SelectAllOfRightBrowser()
        CopyRight()
        Threading.Thread.Sleep(500)
        RightWebBrowser1.Document.ExecCommand("Unselect", False, 0)
    End Sub

    Private Sub CopyAll_L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAll_L2.Click
        CopyLeftAll()
    End Sub

    Private Sub CopyAll_R2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAll_R2.Click
        CopyRightAll()
    End Sub

    Private Sub TS_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Copy.Click
        CopyLeft()
    End Sub

    Private Sub TS_Copy2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Copy2.Click
        CopyRight()
    End Sub

    Private Sub TS_CopyAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_CopyAll.Click
        CopyLeftAll()
    End Sub

    Private Sub TS_CopyAll2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_CopyAll2.Click
        CopyRightAll()
    End Sub

    Private Sub CopyAll_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAll_L.Click
        CopyLeftAll()
    End Sub

    Private Sub CopyAll_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyAll_R.Click
        CopyRightAll()
    End Sub

#End Region

#Region "Cut Module"
    Private Sub TS_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Print.Click
        LeftWebBrowser1.Print()
    End Sub

    Private Sub TS_Print2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Print2.Click
        RightWebBrowser1.Print()
    End Sub

    Private Sub Print_L_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_L.Click
        LeftWebBrowser1.Print()
    End Sub

    Private Sub Print_R_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_R.Click
        RightWebBrowser1.Print()
    End Sub


#End Region

#Region "Sorting Algorithm Part"
    ''' <summary>
    ''' Passing OrderByQuran.Checked turns the button into a toggle: while the list is ordered by
    ''' Quran order, a click switches to name order, and the reverse.
    ''' </summary>
    Private Sub OrderByChanger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderByChanger.Click
        Dim MyOrdering As Boolean
        MyOrdering = OrderByQuran.Checked
        SetSortingOrder(MyOrdering)
    End Sub

    Private Sub OrderByQuran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderByQuran.Click
        SetSortingOrder(False)
    End Sub

    Private Sub OrderByABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrderByABC.Click
        SetSortingOrder(True)
    End Sub


    ''' <summary>
    ''' The tooltip names the order a click would switch to, not the current one. The two menu
    ''' checks always mirror each other before the tree is rebuilt.
    ''' </summary>
    Private Sub SetSortingOrder(ByVal shortByName As Boolean)
        If shortByName Then
            OrderByChanger.ToolTipText = GetMYStr("strSortByOrder", Nothing)
        Else
            OrderByChanger.ToolTipText = GetMYStr("strSortByName", Nothing)
        End If
        OrderByABC.Checked = shortByName
        OrderByQuran.Checked = Not shortByName
        LoadTree()

    End Sub

    ''' <summary>
    ''' Both trees are rebuilt every time, but only the sure tree uses the name/Quran ordering flag.
    ''' </summary>
    Private Sub LoadTree()
        Dim bOrderByChecked As Boolean
        bOrderByChecked = OrderByABC.Checked
        FillTreeViewAsKitap(TreeViewTasavvuf)
        FillTreeViewAsSureler(TreeViewC, bOrderByChecked)

    End Sub


#End Region

#Region "Read Module"
    ''' <summary>
    ''' Requires a selected node. Moves to the previous sibling only when one exists and the
    ''' previous visible node has text. Setting SelectedNode raises AfterSelect, which reloads both
    ''' panes.
    ''' </summary>
    Private Sub tsOnceki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsOnceki.Click
        If Not TreeViewC.SelectedNode.PrevNode Is Nothing Then
            If TreeViewC.SelectedNode.PrevVisibleNode.Text <> "" Then
                TreeViewC.SelectedNode = TreeViewC.SelectedNode.PrevNode
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of tsOnceki: it checks NextNode for existence, but tests the text of NextVisibleNode,
    ''' which differs from NextNode when the current node is expanded.
    ''' </summary>
    Private Sub tsSonraki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSonraki.Click
        If Not TreeViewC.SelectedNode.NextNode Is Nothing Then
            If TreeViewC.SelectedNode.NextVisibleNode.Text <> "" Then
                TreeViewC.SelectedNode = TreeViewC.SelectedNode.NextNode
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same tests as the previous/next buttons to enable or disable them, so the buttons
    ''' match what those handlers would accept.
    ''' </summary>
    Private Sub TreeViewC_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewC.AfterSelect
        Dim strP1 As String = TreeViewC.SelectedNode.Text
        'Next / previus kontrolu
        If TreeViewC.SelectedNode.PrevNode Is Nothing Then
            tsOnceki.Enabled = False
        Else
            If TreeViewC.SelectedNode.PrevVisibleNode.Text <> "" Then
                tsOnceki.Enabled = True
            Else
                tsOnceki.Enabled = False

            End If
        End If
        If TreeViewC.SelectedNode.NextNode Is Nothing Then
            tsSonraki.Enabled = False
        Else
            If TreeViewC.SelectedNode.NextVisibleNode.Text <> "" Then
                tsSonraki.Enabled = True
            Else
                tsSonraki.Enabled = False

            End If
        End If

        Dim iNo As Integer
        Dim iSure As Integer


        ' Parses the node text into sure and ayet numbers. Only a positive ayet number loads
        ' content. A node that yields only a sure, or nothing, leaves the panes unchanged.
        GetMySureNoAndAyetNo(strP1, my_text, iSure, iNo)
        If iNo > 0 Then
            SetMyText(my_text)
            ' The left pane shows the ayet itself and the right pane shows the meal comparison.
            ' Both tabs are brought forward and captioned with the same BaslikEkle title.
            LeftWebBrowser1.DocumentText = AyetGosterRG(iSure, iNo)
            RightWebBrowser1.DocumentText = MealleriKiyaslaHTML(iSure, iNo)
            LeftTabControl.SelectedTab = LTabPage1
            RightTabControl.SelectedTab = RTabPage1
            LTabPage1.Text = BaslikEkle(iSure, iNo, False)
            RTabPage1.Text = BaslikEkle(iSure, iNo, False)
        Else
            If iSure > 0 Then
            End If
        End If
    End Sub


    Private Sub TreeViewTasavvuf_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewTasavvuf.AfterSelect
        Dim strP1 As String = TreeViewTasavvuf.SelectedNode.Text
        Dim iAyetNo, iSureNo As Integer
        ' The section HTML goes straight into the right pane. The sure and ayet outputs are not
        ' used further in this handler.
        RightWebBrowser1.DocumentText = GetMyKitapBolum(strP1, my_text, iSureNo, iAyetNo)
        SetMyText(my_text)
        RTabPage1.Text = my_text
    End Sub


    Private Sub TreeViewOnline_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)

    End Sub

#End Region

#Region "Center Tab Control"
    ''' <summary>
    ''' The center tab at index 0 shows the left panel, and any other tab hides it. Both branches
    ''' ensure the right container's Panel2 is visible.
    ''' </summary>
    Private Sub TabControlC_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlC.SelectedIndexChanged
        If TabControlC.SelectedIndex = 0 Then
            CollapseLeftPannel(False)
            SplitContainerR.Panel2Collapsed = False
        Else
            CollapseLeftPannel(True)
            SplitContainerR.Panel2Collapsed = False
        End If
    End Sub

    Private Sub CenterTabChanger()


    End Sub

#End Region

#Region "Save Tab"
    Private Sub tsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsSave.Click
        DublicateTab(LeftTabControl)
        DublicateTab(RightTabControl)

    End Sub

    ''' <summary>
    ''' Adds the page before creating the browser, so GetNewBrowser sees a TabCount that already
    ''' includes the new page. The new browser gets a copy of the current DocumentText, giving a
    ''' static snapshot that later navigation in the main pane does not change.
    ''' </summary>
    Private Sub DublicateTab(ByVal myTab As TabControl)
        Dim NewTabPage As New TabPage
        myTab.Controls.Add(NewTabPage)

        Dim NewBrowser As WebBrowser = GetNewBrowser(myTab)
        NewTabPage.Controls.Add(NewBrowser)
        NewBrowser.Dock = DockStyle.Fill
        If myTab.Name = "LeftTabControl" Then
            NewBrowser.DocumentText = LeftWebBrowser1.DocumentText
            NewTabPage.Text = LTabPage1.Text
        Else
            NewBrowser.DocumentText = RightWebBrowser1.DocumentText
            NewTabPage.Text = RTabPage1.Text
        End If
        myTab.SelectedTab = NewTabPage
    End Sub

    Private Function GetNewBrowser(ByVal myTab As TabControl) As WebBrowser
        Dim iCount As Integer
        Dim myName As String
        ' The count is doubled, plus 1 for the left control, so left names start with an odd
        ' number and right names with an even one. After adding a third page, the left control
        ' gives 3 * 2 + 1 = 7 and the right gives 6.
        iCount = (myTab.TabCount * 2)
        If myTab.Name = "LeftTabControl" Then iCount = iCount + 1

        ' The name is the number, then "ia", then a random value from Rnd, cut to at most 20
        ' characters.
        myName = Microsoft.VisualBasic.Left(iCount & "ia" & (Rnd() * 13626795), 20)
        GetNewBrowser = New WebBrowser
        GetNewBrowser.Name = myName
        ' Context menu, navigation and shortcuts are switched off, so a saved tab only displays
        ' its snapshot.
        GetNewBrowser.IsWebBrowserContextMenuEnabled = False
        GetNewBrowser.AllowNavigation = False
        GetNewBrowser.WebBrowserShortcutsEnabled = False
    End Function
#End Region

#Region "Arama Modülü"
    ''' <summary>
    ''' The button stays disabled while SearchQ fills the tree. A query shorter than 2 characters is
    ''' ignored and leaves the tree as it was. Otherwise the sure list is cleared and replaced by
    ''' the results until LoadTree runs.
    ''' </summary>
    Private Sub SearchNow()
        btnSearchAll.Enabled = False
        Dim MyStr As String = SearchBox.Text
        If MyStr.Length > 1 Then
            SetMyText(MyStr)
            TreeViewC.Nodes.Clear()
            SearchQ(TreeViewC, MyStr)
        End If
        btnSearchAll.Enabled = True
    End Sub


    Private Sub btnSearchAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchAll.Click
        SearchNow()
    End Sub

    Private Sub SearchBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SearchBox.KeyPress
        ' Keys.Enter is 13, the carriage return character that KeyPress reports for the Enter key.
        If e.KeyChar = ChrW(Keys.Enter) Then
            SearchNow()
        End If
    End Sub

    Private Sub TS_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Search.Click
        ' Uses the clipboard as the transfer: the left pane's selection is copied and then read
        ' back as the query. This replaces whatever the clipboard held.
        LeftWebBrowser1.Document.ExecCommand("Copy", False, 0)
        SearchBox.Text = Clipboard.GetText()
        SearchNow()
    End Sub

    Private Sub TS_Search2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Search2.Click
        RightWebBrowser1.Document.ExecCommand("Copy", False, 0)
        SearchBox.Text = Clipboard.GetText()
        SearchNow()
    End Sub
#End Region

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

    End Sub
End Class
