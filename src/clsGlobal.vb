' Shared helpers for a Windows Forms application, covering number conversion and rounding, string
' wrapping and checksums, machine information, size formatting, a UI-friendly delay and a text
' log. Almost all members are Shared and stand alone. The one piece of shared mutable state is
' FormArray, a registry of form names. FormularOeffnen adds to it, FormSchliessen removes from it
' and FormularOffen reads it, so callers must pair each open with a close.
Imports System.Net

Public Class clsGlobal

    ''' <summary>
    ''' Holds form names as plain strings. Add accepts duplicates, so a name registered twice needs
    ''' two removals before FormularOffen reports it closed.
    ''' </summary>
    Public Shared FormArray As New ArrayList
    Private _AppPath As String
    Public Shared nextPage2 As Boolean
    Public Shared nextPage3 As Boolean
    Public Shared str0 As String
    Public Shared str1 As String
    Public Shared str2 As String
    Public Shared str3 As String
    Public Shared str4 As String
    Private Shared ci As New Microsoft.VisualBasic.Devices.ComputerInfo

    Public ReadOnly Property AppPath() As String
        Get
            ' The path is read again on every Get, and the backing field only caches the latest
            ' result.
            _AppPath = AppDomain.CurrentDomain.BaseDirectory
            AppPath = _AppPath
        End Get
    End Property

    Public Shared ReadOnly Property AvailablePhysicalMemory() As ULong
        Get
            ' Converts bytes to mebibytes. CType rounds to the nearest whole number, so 1.5 MiB
            ' reports as 2.
            Return CType(ci.AvailablePhysicalMemory / 1024.0 ^ 2, ULong)
        End Get
    End Property

    Public Shared ReadOnly Property TotalPhysicalMemory() As ULong
        Get
            Return CType(ci.TotalPhysicalMemory / 1024.0 ^ 2, ULong)
        End Get
    End Property

    Public Shared ReadOnly Property ReturnEuroChar() As Char
        Get
            Return GetEuroChar()
        End Get
    End Property

    Private Shared Function GetEuroChar() As Char
        Return "€"c
    End Function

    Public Shared Function FormularOeffnen(ByVal mform As String) As Boolean
        FormArray.Add(mform)
    End Function

    Public Shared Function FormularOffen(ByVal mform As String) As Boolean
        Dim index As Int32 = -1

        FormArray.Sort()
        index = FormArray.IndexOf(mform)
        If Not index = -1 Then
            Return (True)
        End If

        Return (False)
    End Function

    Public Shared Function FormSchliessen(ByVal mform As String) As Boolean
        ' ArrayList.Remove drops only the first matching entry and does nothing if the name is
        ' absent.
        FormArray.Remove(mform)
    End Function

    Public Shared Function GetRandom(ByVal min As Integer, ByVal max As Integer) As Integer
        Try
            Dim rndValue As Integer
            ' Randomize reseeds Rnd from the system timer, so sequences differ between calls.
            Randomize()
            Randomize()
            ' Rnd is in [0, 1) and Int rounds down, so each value from min to max is equally likely.
            rndValue = CInt(Int(min + (max - min + 1) * Rnd))
            ' This is a guard that re-draws until the value lies in the inclusive range min to
            ' max.
            Do While rndValue < min OrElse _
                     rndValue > max
                Randomize()
                rndValue = CInt(Int(min + (max - min + 1) * Rnd))
            Loop
            Return rndValue
        Catch ex As Exception
            ' Any exception during generation falls back to returning min.
            Return min
        End Try
    End Function

    ''' <summary>
    ''' Rounds half away from zero. For example, -2.5 with 0 decimals becomes abs 2.5, then 3 after
    ''' adding 0.5 and taking the floor, and finally -3 once the sign is restored.
    ''' </summary>
    Public Shared Function RoundCommercial(ByVal value As Double, _
                                           ByVal decimals As Integer) As Double
        'Obtain the sign of 'value'
        Dim sign As Double
        sign = Math.Sign(value)
        'Remove the sign from 'value'
        value = Math.Abs(value)
        'Shift 'decimals' positions to the left
        Dim multiplier As Double
        multiplier = (10 ^ decimals)
        value = value * multiplier
        'Perform the rounding
        value = value + 0.5
        'Shift 'decimals' positions to the right
        Return sign * Math.Floor(value) / multiplier
    End Function

    Public Shared Function Dbl2Int(ByVal value As Double) As Integer
        ' This differs from plain CInt, which uses banker's rounding: 2.5 gives 3 here but 2 with
        ' CInt.
        Return CInt(RoundCommercial(value, 0))
    End Function

    Public Shared Function Deg2Rad(ByVal value As Double) As Double
        Return (value * Math.PI) / 180.0
    End Function

    Public Shared Function Rad2Deg(ByVal value As Double) As Double
        Return (value * 180.0) / Math.PI
    End Function


    Public Shared Function Binary2Decimal(ByVal Bin As String) As Integer
        Dim Decimal_Number As Integer
        Dim j As Integer

        For j = 0 To Bin.Length - 1
            ' Shifts the running value left and adds the next digit. For example, "101" gives 1,
            ' then 2, then 5. A non-digit character makes Int32.Parse throw.
            Decimal_Number = (Decimal_Number << 1) + Int32.Parse(Bin.Substring(j, 1))
        Next

        Return Decimal_Number
    End Function

    Public Shared Function Decimal2Binary(ByVal Dec As Integer) As String
        Return Convert.ToString(Dec, 2)
    End Function

    Public Shared Function Asin(ByVal value As Double) As Double
        Dim f As Double

        ' Computes arcsin through the identity asin(x) = atan(x / sqrt(1 - x²)), so inputs are
        ' expected strictly between -1 and 1.
        f = value / Math.Sqrt(-value * value + 1)

        Return Math.Atan(f)
    End Function

    Public Shared Function Log10(ByVal x As Double) As Double
        Return Math.Log(x) / Math.Log(10)
    End Function

    Public Shared Function TestBit(ByVal value As Integer, ByVal bitNumber As Integer) As Boolean
        ' For example, value 5 (binary 101) with bitNumber 2 masks with 4 and returns True.
        Dim bitValue As Integer = 1 << bitNumber

        Return ((value And bitValue) <> 0)
    End Function

    ''' <summary>
    ''' Breaks at the first space at or after approxLineWidth, so lines can run longer than the
    ''' width. For example, "hello world foo" with width 5 becomes "hello", "world" and "foo" on
    ''' separate lines.
    ''' </summary>
    Public Shared Function BreakString(ByVal theString As String, _
        ByVal approxLineWidth As Integer) As String
        Dim newString As String = ""

        ' Break the string into pieces.
        Do While theString.Length > approxLineWidth
            ' See where the next line ends.
            Dim pos As Integer = theString.IndexOf(" "c, approxLineWidth)

            ' If there are no more spaces, we're done.
            If pos = -1 Then Return newString & theString

            ' Add the next piece.
            newString &= theString.Substring(0, pos) & Environment.NewLine
            theString = theString.Substring(pos + 1)
        Loop

        Return newString & theString
    End Function

    Public Shared Function BreakString(ByVal theString As String) As String
        ' Uses a default width of 24 characters.
        Return BreakString(theString, 24)
    End Function

    Public Shared Function CheckSumme(ByVal strEingabe As String) As Integer
        Dim Result As Integer
        Dim n As Integer
        Dim CheckSum As Integer

        ' Sums the character codes and keeps the low byte. For example, "AB" gives 65 + 66 = 131.
        ' An empty string returns 0.
        If strEingabe.Length > 0 Then
            For n = 0 To strEingabe.Length - 1
                CheckSum = CheckSum + (Asc(strEingabe(n)))
            Next
            CheckSum = CheckSum Mod 256
            Result = CheckSum
        End If

        Return Result
    End Function

    Public Shared Function GetLocalIP(Optional ByVal GenerateIP As Boolean = False) As String
        Dim ipa As IPAddress
        Dim addresslist As Array
        Dim i As Integer

        Try
            addresslist = Dns.GetHostEntry(SystemInformation.ComputerName).AddressList
            If addresslist.Length > 0 Then
                For i = 0 To addresslist.Length - 1
                    ipa = CType(addresslist.GetValue(i), IPAddress)
                    If Not ipa.ToString = "0.0.0.0" Then
                        Return ipa.ToString
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        If GenerateIP = True Then
            Return "192.168.1.1"
        Else
            Return "0.0.0.0"
        End If
    End Function

    Public Shared Function ToByteString(ByVal bytes As Long) As String
        Dim conversions() As String = {"{0} bytes", "{0} KB", "{0} MB", "{0} GB", "{0} TB", "{0} PB", "{0} EB"}
        Dim i As Integer = 0

        Dim size As Long = bytes

        ' Keep dividing down by 1024 until we've selected
        ' the right conversion.
        While i < conversions.Length AndAlso size >= 1024
            ' Each pass divides by 1024, and CLng rounds the result. For example, 1536 bytes
            ' becomes 1.5, rounds to 2, and is shown as "2 KB".
            size = CLng(100 * size / 1024 / 100)
            i += 1
        End While
        Return String.Format(conversions(i), size)
    End Function

    Public Shared Sub Delay(ByVal zeit As Integer)
        Dim start As Integer = Environment.TickCount
        ' Busy-waits for zeit milliseconds while DoEvents keeps the UI responsive. Other event
        ' handlers can therefore run during the wait.
        While (Environment.TickCount - start) < zeit
            Application.DoEvents()
        End While
    End Sub

    Public Shared Sub LogFile(ByVal Message As String)
        ' The log goes to the process's current directory, which need not match AppPath.
        Dim LogFilePath As String = System.Environment.CurrentDirectory

        LogFilePath += "\LogFile.txt"
        'Format Date & Message
        Message = Date.Now & vbTab & Message
        If Not System.IO.File.Exists(LogFilePath) Then
            'Create New File & Open It
            Dim fsSave As New System.IO.FileStream(LogFilePath, IO.FileMode.Create)
            Dim objSave As New System.IO.StreamWriter(fsSave)
            'Write To File
            objSave.WriteLine(Message)
            'Close File
            objSave.Close()
        Else
            'Open Text File
            Dim fsSave As New System.IO.FileStream(LogFilePath, IO.FileMode.Append)
            Dim objSave As New System.IO.StreamWriter(fsSave)
            'Write To File
            objSave.WriteLine(Message)
            'Close File
            objSave.Close()
        End If
    End Sub

End Class
