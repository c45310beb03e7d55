''' <summary>
''' Checks the shared helpers of clsGlobal against hand-worked results, calling each one directly
''' with fixed inputs. The random test instead samples for 300 ms, and the log test runs in a fresh
''' temporary directory. The open-forms test clears FormArray first because that list is shared
''' state.
''' </summary>
<TestFixture>
Public Class GlobalTests

    <Test>
    Public Sub CommercialRoundingTakesHalvesAwayFromZero()
        ' 1.25 lies exactly halfway, so rounding to one place must give 1.3 and -1.3, away from
        ' zero, where banker's rounding would give 1.2.
        Assert.That(clsGlobal.RoundCommercial(1.25, 1), [Is].EqualTo(1.3))
        Assert.That(clsGlobal.RoundCommercial(-1.25, 1), [Is].EqualTo(-1.3))
        Assert.That(clsGlobal.Dbl2Int(2.5), [Is].EqualTo(3))
        Assert.That(clsGlobal.Dbl2Int(-2.5), [Is].EqualTo(-3))
        Assert.That(clsGlobal.Dbl2Int(2.4), [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub BinaryAndDecimalConvertBothWays()
        Assert.That(clsGlobal.Binary2Decimal("1011"), [Is].EqualTo(11))
        Assert.That(clsGlobal.Decimal2Binary(11), [Is].EqualTo("1011"))
    End Sub

    <Test>
    Public Sub TestBitReadsOneBit()
        Assert.That(clsGlobal.TestBit(5, 0))
        Assert.That(clsGlobal.TestBit(5, 1), [Is].False)
        Assert.That(clsGlobal.TestBit(5, 2))
    End Sub

    <Test>
    Public Sub BreakStringBreaksAtTheFirstSpaceFromTheWidth()
        ' With width 3 each word breaks at the space after it, giving three lines; a string with
        ' no space stays whole even when it is longer than the width.
        Assert.That(clsGlobal.BreakString("aaa bbb ccc", 3), [Is].EqualTo("aaa" & Environment.NewLine & "bbb" & Environment.NewLine & "ccc"))
        Assert.That(clsGlobal.BreakString("abcdef", 2), [Is].EqualTo("abcdef"))
    End Sub

    <Test>
    Public Sub CheckSummeAddsTheCodesModulo256()
        ' 'A' is 65 and 'B' is 66, so 131; three 'z' of 122 give 366, which wraps to 110.
        Assert.That(clsGlobal.CheckSumme("AB"), [Is].EqualTo(131))
        Assert.That(clsGlobal.CheckSumme("zzz"), [Is].EqualTo(366 Mod 256))
        Assert.That(clsGlobal.CheckSumme(""), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ToByteStringPicksTheUnit()
        Assert.That(clsGlobal.ToByteString(1023), [Is].EqualTo("1023 bytes"))
        Assert.That(clsGlobal.ToByteString(1024), [Is].EqualTo("1 KB"))
        Assert.That(clsGlobal.ToByteString(3 * 1024 * 1024), [Is].EqualTo("3 MB"))
    End Sub

    <Test>
    Public Sub OpenFormsListRemovesOneEntryAtATime()
        clsGlobal.FormArray.Clear()
        ' Opening the same name twice leaves two entries, so one FormSchliessen still reports it
        ' open and only the second removes it.
        clsGlobal.FormularOeffnen("frmAnalog")
        clsGlobal.FormularOeffnen("frmAnalog")
        Assert.That(clsGlobal.FormularOffen("frmAnalog"))
        Assert.That(clsGlobal.FormularOffen("frmDigital"), [Is].False)
        clsGlobal.FormSchliessen("frmAnalog")
        Assert.That(clsGlobal.FormularOffen("frmAnalog"))
        clsGlobal.FormSchliessen("frmAnalog")
        Assert.That(clsGlobal.FormularOffen("frmAnalog"), [Is].False)
    End Sub

    <Test>
    Public Sub GetRandomStaysWithinItsBounds()
        Dim start As Integer = Environment.TickCount
        Dim draws As Integer = 0
        Dim ones As Integer = 0
        ' Draws for 300 ms so that the share of ones settles near 1/6, about 0.167.
        Do While Environment.TickCount - start < 300
            Dim value As Integer = clsGlobal.GetRandom(1, 6)
            Assert.That(value, [Is].InRange(1, 6))
            draws += 1
            If value = 1 Then ones += 1
        Loop
        'Der kleinste Wert kommt so oft wie jeder andere, in einem Sechstel der Ziehungen
        Assert.That(ones / draws, [Is].InRange(0.14, 0.19))
    End Sub

    <Test>
    Public Sub LogFileCreatesThenAppends()
        ' A new empty directory for each run, so LogFile.txt does not exist yet and the first call
        ' must create it.
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        clsGlobal.LogFile("eins")
        clsGlobal.LogFile("zwei")
        Dim lines() As String = IO.File.ReadAllLines(IO.Path.Combine(Environment.CurrentDirectory, "LogFile.txt"))
        Assert.That(lines, Has.Length.EqualTo(2))
        Assert.That(lines(0), Does.EndWith(vbTab & "eins"))
        Assert.That(lines(1), Does.EndWith(vbTab & "zwei"))
    End Sub

End Class
