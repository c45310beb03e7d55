Imports System.Reflection

'Hilfen der Tests: das Hauptfenster, wie My.Application es startet, und Benutzer-Aktionen
Public MustInherit Class ScreenFixture

    Protected main As MdiApp.MDIForm

    <SetUp>
    Public Sub OpenMainWindow()
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        MdiApp.K8055d.ClearAllDigital()
        MdiApp.K8055d.ClearAllAnalog()
        MdiApp.K8055d.ResetCounter(1)
        MdiApp.K8055d.ResetCounter(2)
        MdiApp.clsInitStart.CardSelected = False
        main = MdiApp.My.MyProject.Forms.MDIForm
        main.Show()
    End Sub

    <TearDown>
    Public Sub CloseMainWindow()
        main.Close()
        Application.DoEvents()
    End Sub

    Protected Sub Connect()
        main.tsbConnect.PerformClick()
        MdiApp.clsInitStart.fConnect.btnConnect.PerformClick()
    End Sub

    'Lässt Timer und Handler der Fenster laufen, bis cond gilt (höchstens 3 s)
    Protected Shared Function WaitFor(ByVal cond As Func(Of Boolean)) As Boolean
        Dim start As Integer = Environment.TickCount
        Do Until cond()
            If Environment.TickCount - start > 3000 Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    Protected Shared Function IsRed(ByVal img As Image) As Boolean
        Dim c As Color = CType(img, Bitmap).GetPixel(img.Width \ 2, img.Height \ 2)
        Return c.R > c.G
    End Function

    'Ein Klick wie mit der Maus: eine CheckBox schaltet um und meldet Click
    Protected Shared Sub UserClick(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

End Class
