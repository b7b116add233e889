' Registration form that gathers a full name and e-mail, sends them to a web service for an
' activation code, and on success stores the code and restores the main explorer window. On load
' it fills both text boxes from stored values and collapses the explorer's left panel. Typing in
' the e-mail box enables OK once the name is non-empty and the e-mail matches the pattern.
Imports System.Text.RegularExpressions
Imports System.Xml.Serialization
Public Class LoginForm1
    Public Const RegExpEmail As String = "\w+([-+.]\w+)*@\w+([-.]\w+)*\.\w+([-.]\w+)*"

    'Tamamla Butonuna Tıklama
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim _SifresizeGidecekFullname, _SifresizeGidecekEmail As String
        _SifresizeGidecekFullname = FullnameTextBox.Text
        _SifresizeGidecekEmail = EmailTextBox.Text
        ' Both buttons stay disabled during the web call and are re-enabled only when no valid
        ' code comes back.
        OK.Enabled = False
        Cancel.Enabled = False


        Dim _OnlineActCode As String = GetOnlineActCode(_SifresizeGidecekFullname, _SifresizeGidecekEmail)
        ' Only a 20-character code counts as success; the empty string from a failed call, or any
        ' other length, leaves the form open for another try.
        If _OnlineActCode.Length = 20 Then
            Label2.Text = Commander.GetMYStr("strActivated", Nothing)
            MealleriKiyaslaExplorer.RightWebBrowser1.DocumentText = Commander.RenderOneResxOnHTML("strActivated")
            Commander.SaveMyActtivationCode(_SifresizeGidecekFullname, _SifresizeGidecekEmail, _OnlineActCode)
            System.Threading.Thread.Sleep(1000)
            ' The form closes before the explorer is restored, and DoEvents lets pending window
            ' messages run between the blocking sleeps.
            Me.Close()
            Application.DoEvents()
            System.Threading.Thread.Sleep(2000)
            System.Threading.Thread.Sleep(2000)
            Application.DoEvents()
            MealleriKiyaslaExplorer.MenuStrip.Visible = True
            MealleriKiyaslaExplorer.CollapseLeftPannel(False)
            ' The %img_root% placeholder in the rendered HTML is replaced with
            ' Commander.GetMyImName("").
            MealleriKiyaslaExplorer.LeftWebBrowser1.DocumentText = Commander.RenderOneResxOnHTML("strTeblig14022006").Replace("%img_root%", Commander.GetMyImName(""))
            MealleriKiyaslaExplorer.RightWebBrowser1.DocumentText = Commander.RenderOneResxOnHTML("strHidayetGizlendi")
            Application.DoEvents()
        Else
            OK.Enabled = True
            Cancel.Enabled = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Any exception from creating or calling the service is swallowed, so the caller receives an
    ''' empty string.
    ''' </summary>
    Private Function GetOnlineActCode(ByVal FullName As String, ByVal eMail As String) As String
        Dim _OnlineActCode As String = String.Empty
        Try
            Dim ws As New KuranByRGXMLV1.KuranByRGXMLV1
            _OnlineActCode = ws.CreateMyActivationCode_v1(FullName, eMail)
            ws.Dispose()
        Catch ex As Exception
        End Try
        Return _OnlineActCode
    End Function

    'İptal Butonuna Tıklama
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    'Yüklenme Anı
    Private Sub LoginForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Commander.GetMYStr("FormMain.text", Nothing)
        Label2.Text = Commander.GetMYStr("strRegister.desc", Nothing)
        MealleriKiyaslaExplorer.Lbl_1.Text = Commander.GetMYStr("strRegister", Nothing)
        ' The left panel stays collapsed while registering and is reopened by OK_Click after a
        ' successful activation.
        MealleriKiyaslaExplorer.CollapseLeftPannel(True)
        'sistemde mevcut bir eMail var mı?
        Dim myName As String = Commander.GetMyName()
        Dim eMail As String = Commander.GetMyMail()

        FullnameTextBox.Text = myName
        ' Setting the e-mail text raises TextChanged, so valid stored values enable OK without
        ' typing.
        EmailTextBox.Text = eMail
    End Sub

    Private Sub EmailTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailTextBox.TextChanged
        Dim _SifresizeGidecekFullname, _SifresizeGidecekEmail As String

        _SifresizeGidecekFullname = FullnameTextBox.Text
        _SifresizeGidecekEmail = EmailTextBox.Text

        ' OK is only ever enabled here, never disabled, and the check runs only when the e-mail
        ' box changes.
        If (_SifresizeGidecekFullname <> "") AndAlso Regex.IsMatch(_SifresizeGidecekEmail, RegExpEmail) Then
            OK.Enabled = True
        End If
    End Sub

End Class
