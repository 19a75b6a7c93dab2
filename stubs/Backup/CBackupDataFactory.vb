' Stand-in for the maker's backup libraries DRADEVIO.bt.psa.v4.BackupV719 and BackupV751: the
' container of a backup file (a header and the saved devices with their management info) and the
' factory that makes one, saves it encrypted with the caller's crypto key and reads it back.
' This one source is compiled into each library, under the library's namespace as root namespace;
' the project imports the data objects of its version (CDevice) and BackupV751 defines BACKUP_V751.
' File layout: "DRADEVIO-BackupV719" (or "DRADEVIO-BackupV751") marker line, 16-byte salt, 16-byte
' IV, then the AES-256 (CBC) ciphertext of the container written with BinaryFormatter; the key comes
' from the crypto key by PBKDF2 (Rfc2898, 10000 rounds) over the salt. A wrong key or a damaged file
' (or a file of the other version) reads as Nothing.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Runtime.Serialization.Formatters.Binary

    Public NotInheritable Class CBackupConst
        ''' <summary>What a backup file was made for. The wizards' screens name the same kind under
        ''' two sets of names; each alias has the value of its kind.</summary>
        Public Enum EFunctionType
            ''' <summary>A whole-device backup (export all, local file).</summary>
            Normal = 0
            ''' <summary>Before a change of counter area.</summary>
            ECounter = 1
            ChangeCounter = ECounter
            Method = ECounter
            ''' <summary>Before a change of authentication mode.</summary>
            EDeviceMode = 2
            ChangeMode = EDeviceMode
            ''' <summary>Authentication information (auth restore).</summary>
            EAuthSetting = 3
            AuthRestore = EAuthSetting
            AuthInfoBackup = EAuthSetting
            ''' <summary>A wizard's cache of the device it wrote.</summary>
            Cache = 4
        End Enum

        Public Const FileFormatVersion As String = "4.0"
    End Class

    <Serializable()>
    Public Class CFileHeader
        Public Property FileFormatVersion As String = CBackupConst.FileFormatVersion
        Public Property FunctionType As CBackupConst.EFunctionType = CBackupConst.EFunctionType.Normal
        Public Property BackupDate As DateTime = DateTime.Now
        Public Property BackupUser As String = Environment.UserName
    End Class

    <Serializable()>
    Public Class CCommonBackupContainer
        Public Property FileHeader As New CFileHeader
        Public Property MfpDataList As New MfpData.CMfpDataCollection
    End Class

    Public NotInheritable Class CBackupDataFactory

#If BACKUP_V751 Then
        Private Const Marker As String = "DRADEVIO-BackupV751"
#Else
        Private Const Marker As String = "DRADEVIO-BackupV719"
#End If

        ''' <summary>A backup of one device: its data as the caller hands it over, and its
        ''' management info.</summary>
        Public Shared Function CreateBackupContainer(ByVal info As MfpData.DeviceManagement.CBackupDeviceManagementInfo, ByVal device As CDevice) As CCommonBackupContainer
            Return Create(info, device, CBackupConst.EFunctionType.Normal)
        End Function

        ''' <summary>The cache a wizard keeps of the device it wrote (its whole data).</summary>
        Public Shared Function CreateCacheContainer(ByVal info As MfpData.DeviceManagement.CBackupDeviceManagementInfo, ByVal device As CDevice) As CCommonBackupContainer
            Return Create(info, device, CBackupConst.EFunctionType.Cache)
        End Function

        Private Shared Function Create(ByVal info As MfpData.DeviceManagement.CBackupDeviceManagementInfo, ByVal device As CDevice, ByVal kind As CBackupConst.EFunctionType) As CCommonBackupContainer
            If device Is Nothing Then Return Nothing
            Dim c As New CCommonBackupContainer
            c.FileHeader.FunctionType = kind
            Dim d As New MfpData.CMfpData
            d.DeviceManagementInfo = If(info, New MfpData.DeviceManagement.CBackupDeviceManagementInfo)
            d.IntegratedMfpData.Device = device.Copy()
            c.MfpDataList.Add(d)
            Return c
        End Function

        ''' <summary>Writes the container encrypted with the crypto key; False when it cannot.</summary>
        Public Shared Function SaveWithCryptoTo(ByVal container As CCommonBackupContainer, ByVal fileName As String, ByVal cryptoKey As String) As Boolean
            If container Is Nothing OrElse String.IsNullOrEmpty(fileName) Then Return False
            Try
                Dim plain As Byte()
                Using ms As New MemoryStream
                    Dim w As New BinaryWriter(ms)
                    w.Write(Marker)
                    w.Flush()
                    Call New BinaryFormatter().Serialize(ms, container)
                    plain = ms.ToArray()
                End Using
                Dim salt As Byte() = RandomBytes(16)
                Using aes As Aes = MakeAes(cryptoKey, salt)
                    aes.GenerateIV()
                    Dim dir As String = Path.GetDirectoryName(Path.GetFullPath(fileName))
                    If Not String.IsNullOrEmpty(dir) Then Directory.CreateDirectory(dir)
                    Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                        Dim w As New BinaryWriter(fs)
                        w.Write(Marker)
                        w.Write(salt)
                        w.Write(aes.IV)
                        w.Flush()
                        Using cs As New CryptoStream(fs, aes.CreateEncryptor(), CryptoStreamMode.Write)
                            cs.Write(plain, 0, plain.Length)
                            cs.FlushFinalBlock()
                        End Using
                    End Using
                End Using
                Return True
            Catch ex As IOException
                Return False
            Catch ex As UnauthorizedAccessException
                Return False
            End Try
        End Function

        ''' <summary>Reads a container saved with SaveWithCryptoTo; Nothing when the file is missing,
        ''' not a backup file, damaged, or the crypto key is not the one it was saved with.</summary>
        Public Shared Function LoadFromFileWithCrypto(ByVal fileName As String, ByVal cryptoKey As String) As CCommonBackupContainer
            If String.IsNullOrEmpty(fileName) OrElse Not File.Exists(fileName) Then Return Nothing
            Try
                Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.Read)
                    Dim r As New BinaryReader(fs)
                    If r.ReadString() <> Marker Then Return Nothing
                    Dim salt As Byte() = r.ReadBytes(16)
                    Dim iv As Byte() = r.ReadBytes(16)
                    Using aes As Aes = MakeAes(cryptoKey, salt)
                        aes.IV = iv
                        Using cs As New CryptoStream(fs, aes.CreateDecryptor(), CryptoStreamMode.Read)
                            Using plain As New MemoryStream
                                cs.CopyTo(plain)
                                plain.Position = 0
                                If New BinaryReader(plain).ReadString() <> Marker Then Return Nothing
                                Return TryCast(New BinaryFormatter().Deserialize(plain), CCommonBackupContainer)
                            End Using
                        End Using
                    End Using
                End Using
            Catch ex As CryptographicException
                Return Nothing
            Catch ex As EndOfStreamException
                Return Nothing
            Catch ex As IOException
                Return Nothing
            Catch ex As Runtime.Serialization.SerializationException
                Return Nothing
            End Try
        End Function

        Private Shared Function MakeAes(ByVal cryptoKey As String, ByVal salt As Byte()) As Aes
            Dim aes As Aes = Aes.Create()
            aes.KeySize = 256
            aes.Mode = CipherMode.CBC
            aes.Padding = PaddingMode.PKCS7
            Using kdf As New Rfc2898DeriveBytes(If(cryptoKey, ""), salt, 10000)
                aes.Key = kdf.GetBytes(32)
            End Using
            Return aes
        End Function

        Private Shared Function RandomBytes(ByVal n As Integer) As Byte()
            Dim b(n - 1) As Byte
            Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
                rng.GetBytes(b)
            End Using
            Return b
        End Function
    End Class
