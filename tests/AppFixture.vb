Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, as its start does, with its settings folder in a new temporary
''' folder, so that the start is a first start. The register dialog that the start opens is
''' closed with İptal, as an unregistered user does.
''' </summary>
Public Class AppFixture
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "kmk-" & Guid.NewGuid().ToString("N")) & "\"
    Public ReadOnly Main As MealleriKiyaslaExplorer
    Public LoginLabels As String
    Public SettingsAfterStart As String

    Public Sub New()
        Commander.baseFolderOfFiles = Folder
        Commander.FileRSS = Folder & "dtRSS.xml"
        Commander.FileCSS = Folder & "Style.css"
        WhenOpen(Of LoginForm1)(Sub(l)
                                    LoginLabels = l.Label1.Text & "|" & l.Label2.Text
                                    l.Cancel.PerformClick()
                                End Sub)
        Main = Global.RG.KuranMealleriniKiyasla.My.MyProject.Forms.MealleriKiyaslaExplorer
        Main.Show()
        SettingsAfterStart = File.ReadAllText(Commander.FileRSS)
    End Sub

    ''' <summary>
    ''' Runs act on the first open form of type T once it is open: a modal dialog's own loop
    ''' ticks the timer.
    ''' </summary>
    Public Shared Sub WhenOpen(Of T As Form)(ByVal act As Action(Of T))
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                If f IsNot Nothing Then
                                    tm.Stop()
                                    act(f)
                                End If
                            End Sub
        tm.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
        Directory.Delete(Folder, True)
    End Sub
End Class

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class
