Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RG.KuranMealleriniKiyasla.MealleriKiyaslaExplorer
        End Sub

    End Class
End Namespace
