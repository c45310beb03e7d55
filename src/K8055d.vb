''' <summary>
''' Declares entry points of the native k8055d.dll card driver that the screens and tests call
''' directly: opening a card address, reading and writing analog and digital channels, and reading
''' or resetting the counters.
''' </summary>
Module K8055d

    'Funktionen der Treiber-DLL der Card
    Public Declare Function OpenDevice Lib "k8055d.dll" (ByVal CardAddress As Integer) As Integer
    ''' <summary>
    ''' Both analog inputs come back in one call through the ByRef arguments, and the tests expect
    ''' values from 0 to 255.
    ''' </summary>
    Public Declare Sub ReadAllAnalog Lib "k8055d.dll" (ByRef Data1 As Integer, ByRef Data2 As Integer)
    Public Declare Sub OutputAnalogChannel Lib "k8055d.dll" (ByVal Channel As Integer, ByVal Data As Integer)
    Public Declare Sub SetAllAnalog Lib "k8055d.dll" ()
    Public Declare Sub ClearAllAnalog Lib "k8055d.dll" ()
    Public Declare Function ReadAllDigital Lib "k8055d.dll" () As Integer
    Public Declare Sub WriteAllDigital Lib "k8055d.dll" (ByVal Data As Integer)
    Public Declare Sub SetDigitalChannel Lib "k8055d.dll" (ByVal Channel As Integer)
    Public Declare Sub ClearDigitalChannel Lib "k8055d.dll" (ByVal Channel As Integer)
    Public Declare Sub SetAllDigital Lib "k8055d.dll" ()
    Public Declare Sub ClearAllDigital Lib "k8055d.dll" ()
    Public Declare Function ReadCounter Lib "k8055d.dll" (ByVal CounterNr As Integer) As Integer
    Public Declare Sub ResetCounter Lib "k8055d.dll" (ByVal CounterNr As Integer)

End Module
