''' <summary>
''' Lets the user edit one stored URL: Load fills the box from Commander.GetMyUrl(False), OK saves
''' the box text through Commander.SaveMyURL and then closes, and Cancel closes without saving.
''' </summary>
Public Class URLForm1

    'Yüklenme Anı
    Private Sub URLForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        URLTextBox.Text = Commander.GetMyUrl(False)
    End Sub

    Private Sub URLTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLTextBox.TextChanged
        ' Only an exactly empty box disables OK, so a box holding only spaces still enables it.
        OK.Enabled = (URLTextBox.Text <> "")
    End Sub

    'Kaydet Butonuna Tıklama
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Commander.SaveMyURL(URLTextBox.Text)
        Me.Close()
    End Sub

    'İptal Butonuna Tıklama
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

End Class
