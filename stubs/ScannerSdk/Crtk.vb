' Stand-in for the card scanner SDK's run-time library, a vendor's Windows DLL that drives the
' scanner and keeps its card databases (.cdb); it can't be had here. The scanner is a device and
' gets a plain stand-in: its parameters live in memory for the process, and a card is in the
' feeder when the environment variable CRTK_CARD is "1". The card databases are real: see
' CardDatabase.vb.
Public Module Crtk

    Public Const CRTK_FAIL As Integer = 0
    Public Const CRTK_OK As Integer = 1
    ' The database wants a password, or the one given is wrong.
    Public Const CRTK_PASSWORD As Integer = 2

    ' The stand-in's own version.
    Private Const VERSION_MAJOR As Integer = 1
    Private Const VERSION_MINOR As Integer = 0

    Private ReadOnly scannerParams As New Dictionary(Of String, String) From {
        {"Serial Number", "STANDIN-0001"},
        {"Firmware Version", VERSION_MAJOR & "." & VERSION_MINOR}}

    Public Function CRTK_GetVersion(ByRef major As Integer, ByRef minor As Integer) As Integer
        major = VERSION_MAJOR
        minor = VERSION_MINOR
        Return CRTK_OK
    End Function

    Public Function CRTK_Init() As Integer
        Return CRTK_OK
    End Function

    ' Stopping the library closes every database left open; uncommitted updates are lost.
    Public Sub CRTK_Term()
        databases.Clear()
    End Sub

    ' An unset parameter reads "".
    Public Function GetScannerParam(ByVal name As String) As String
        Dim value As String = Nothing
        scannerParams.TryGetValue(name, value)
        Return If(value, "")
    End Function

    Public Function SetScannerParam(ByVal name As String, ByVal value As String) As Integer
        scannerParams(name) = value
        Return CRTK_OK
    End Function

    ' True while the device answers; cardFound tells whether a card is in the feeder.
    Public Function CheckForCard(ByRef cardFound As Boolean) As Boolean
        cardFound = Environment.GetEnvironmentVariable("CRTK_CARD") = "1"
        Return True
    End Function

    Public Sub CalibrateScanner()
        scannerParams("Calibrated") = "1"
    End Sub

End Module
