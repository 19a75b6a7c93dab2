' Stand-in for DRADEVIO.bt.Library.UserAuth.CardPluginLibrary (card authentication plugin library):
' the members Sdk2Com calls to read a device's card configuration file.
' The configuration file is "MFPCONF1", the SHA-256 of the device's admin password (32 bytes) and
' the configuration text XOR-ed with the password bytes; the text holds one KEY=VALUE a line.
Imports System.Security.Cryptography
Imports System.Text

Namespace DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.CryptoController

    Public Class CCryptoController
        Private Shared ReadOnly Magic As Byte() = Encoding.ASCII.GetBytes("MFPCONF1")

        ''' <summary>
        ''' Decrypts the configuration file when it was made with adminPassword; False (data left
        ''' as it is) for a file of another form or another password.
        ''' </summary>
        Public Function DecryptoAndCheckMfpConfigFile(ByVal config As Byte(), ByVal adminPassword As String, ByRef data As Byte()) As Boolean
            If config Is Nothing OrElse config.Length < Magic.Length + 32 Then Return False
            For i As Integer = 0 To Magic.Length - 1
                If config(i) <> Magic(i) Then Return False
            Next
            Dim key As Byte() = Encoding.UTF8.GetBytes(If(adminPassword, ""))
            Dim hash As Byte()
            Using sha As SHA256 = SHA256.Create()
                hash = sha.ComputeHash(key)
            End Using
            For i As Integer = 0 To 31
                If config(Magic.Length + i) <> hash(i) Then Return False
            Next
            Dim body(config.Length - Magic.Length - 33) As Byte
            For i As Integer = 0 To body.Length - 1
                body(i) = config(Magic.Length + 32 + i) Xor If(key.Length = 0, CByte(0), key(i Mod key.Length))
            Next
            data = body
            Return True
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl

    ''' <summary>Reads the card attribute settings (KEY=VALUE lines) from configuration data.</summary>
    Public Class CAuthDevicePlugin
        Public Function AnalyzeConfigData(ByVal config As Byte()) As Dictionary(Of String, String)
            Dim ret As New Dictionary(Of String, String)
            For Each line As String In Encoding.UTF8.GetString(config).Split(New Char() {ChrW(13), ChrW(10)}, StringSplitOptions.RemoveEmptyEntries)
                Dim p As Integer = line.IndexOf("="c)
                If p > 0 Then ret(line.Substring(0, p).Trim().ToUpperInvariant()) = line.Substring(p + 1).Trim()
            Next
            Return ret
        End Function
    End Class

    Public Class CAuthDeviceController
        ''' <summary>The plugin that reads the data, or Nothing when the data holds no card settings.</summary>
        Public Shared Function GetAuthDevicePlugin(ByVal isWrite As Boolean, ByVal config As Byte()) As CAuthDevicePlugin
            If config Is Nothing OrElse config.Length = 0 Then Return Nothing
            If Not Encoding.UTF8.GetString(config).Contains("=") Then Return Nothing
            Return New CAuthDevicePlugin()
        End Function
    End Class
End Namespace
