<TestFixture>
Public Class StartTests
    Inherits ScreenFixture

    <Test>
    Public Sub MainWindowOpensEachScreenOnceAndAgainAfterClosing()
        main.tsbConnect.PerformClick()
        main.tsbAnalog.PerformClick()
        main.tsbDigital.PerformClick()
        main.tsbTemp.PerformClick()
        main.tsbAnalog.PerformClick()
        Assert.That(main.MdiChildren, [Is].EquivalentTo(New Form() {MdiApp.clsInitStart.fConnect, MdiApp.clsInitStart.fAnalog, MdiApp.clsInitStart.fDigital, MdiApp.clsInitStart.fTemp}))
        Assert.That(main.ToolStripStatusLabel.Text, [Is].EqualTo(MdiApp.clsInitStart.sConnect))

        MdiApp.clsInitStart.fDigital.Close()
        main.tsbDigital.PerformClick()
        Assert.That(main.MdiChildren, Has.Length.EqualTo(4).And.Member(MdiApp.clsInitStart.fDigital))
        Assert.That(MdiApp.clsInitStart.fDigital.Visible)
    End Sub

End Class
