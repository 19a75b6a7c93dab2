' Stand-in for DRADEVIO.bt.Library.UserAuth.CardPluginLibrary (card authentication plugin library):
' the members Sdk2Com calls to read a device's card configuration file.
' The configuration file is "MFPCONF1", the SHA-256 of the device's admin password (32 bytes) and
' the configuration data XOR-ed with the password bytes. The data is laid out as the library's reader
' (CMessageUtility.SetConfigString) walks it: 19 fixed bytes, the header length H (one byte), the card
' reader program's name (H - 20 bytes), 8 fixed bytes, the number of attribute blocks, 3 fixed bytes,
' then the blocks, each led by its mode byte. A card setting is a 16-byte block: mode 16 and 15 bytes
' of KEY=VALUE text, padded with zero bytes; blocks of mode 17 or 114 (64 bytes) are passed over.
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

    ''' <summary>Reads the card attribute settings (the KEY=VALUE blocks) from configuration data.</summary>
    Public Class CAuthDevicePlugin
        Public Function AnalyzeConfigData(ByVal config As Byte()) As Dictionary(Of String, String)
            Dim ret As New Dictionary(Of String, String)
            If config Is Nothing OrElse config.Length < 20 Then Return ret
            Dim pos As Integer = config(19) + 8
            If pos + 4 > config.Length Then Return ret
            Dim count As Integer = config(pos)
            pos += 4
            For i As Integer = 1 To count
                If pos >= config.Length Then Exit For
                Select Case config(pos)
                    Case 16
                        If pos + 16 > config.Length Then Exit For
                        Dim text As String = Encoding.ASCII.GetString(config, pos + 1, 15).TrimEnd(ChrW(0))
                        Dim p As Integer = text.IndexOf("="c)
                        If p > 0 Then ret(text.Substring(0, p).Trim().ToUpperInvariant()) = text.Substring(p + 1).Trim()
                        pos += 16
                    Case 17, 114
                        pos += 64
                    Case Else
                        Exit For
                End Select
            Next
            Return ret
        End Function
    End Class

    Public Class CAuthDeviceController
        ''' <summary>The plugin that reads the data, or Nothing when the data holds no card settings.</summary>
        Public Shared Function GetAuthDevicePlugin(ByVal isWrite As Boolean, ByVal config As Byte()) As CAuthDevicePlugin
            Dim plugin As New CAuthDevicePlugin()
            Return If(plugin.AnalyzeConfigData(config).Count > 0, plugin, Nothing)
        End Function
    End Class
End Namespace
