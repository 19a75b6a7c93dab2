' Holds one setting item per ESP encryption algorithm choice: DES-CBC, 3DES-CBC, and AES in CBC,
' CTR, GCM, GCM-64, GMAC and null modes. Five of these are paired with a key item. Copy and Equals
' both handle all thirteen items in declaration order, so adding an item means extending both
' methods.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Unlike the two sibling algorithm classes, this class has no XmlRoot attribute, so
    ''' XmlSerializer would name its root element after the class.
    ''' </summary>
    Public Class CEspEncryptionAlgorithmInfo

        Public Property DesCbc As New Defines.Parameter.CDefineItem

        Public Property Des3Cbc As New Defines.Parameter.CDefineItem

        Public Property AesCbc As New Defines.Parameter.CDefineItem

        Public Property AesCbcKey As New Defines.Parameter.CDefineItem

        Public Property AesCtr As New Defines.Parameter.CDefineItem

        Public Property AesCtrKey As New Defines.Parameter.CDefineItem

        Public Property AesGcm As New Defines.Parameter.CDefineItem

        Public Property AesGcmKey As New Defines.Parameter.CDefineItem

        Public Property AesGcm64 As New Defines.Parameter.CDefineItem

        Public Property AesGcm64Key As New Defines.Parameter.CDefineItem

        Public Property AesGmac As New Defines.Parameter.CDefineItem

        Public Property AesGmacKey As New Defines.Parameter.CDefineItem

        Public Property AesNull As New Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Every item is assigned as is into the new instance; no item's Copy is called.
        ''' </summary>
        Public Function Copy() As CEspEncryptionAlgorithmInfo

            Return New CEspEncryptionAlgorithmInfo With {
            .DesCbc = Me.DesCbc,
            .Des3Cbc = Me.Des3Cbc,
            .AesCbc = Me.AesCbc,
            .AesCbcKey = Me.AesCbcKey,
            .AesCtr = Me.AesCtr,
            .AesCtrKey = Me.AesCtrKey,
            .AesGcm = Me.AesGcm,
            .AesGcmKey = Me.AesGcmKey,
            .AesGcm64 = Me.AesGcm64,
            .AesGcm64Key = Me.AesGcm64Key,
            .AesGmac = Me.AesGmac,
            .AesGmacKey = Me.AesGmacKey,
            .AesNull = Me.AesNull
            }

        End Function

        ''' <summary>
        ''' Short-circuits on the first mismatch, so later items are not read. A Nothing argument
        ''' throws NullReferenceException at the DesCbc check.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CEspEncryptionAlgorithmInfo) As Boolean

            If Me.DesCbc.Equals(objInfo.DesCbc) = False Then Return False

            If Me.Des3Cbc.Equals(objInfo.Des3Cbc) = False Then Return False

            If Me.AesCbc.Equals(objInfo.AesCbc) = False Then Return False

            If Me.AesCbcKey.Equals(objInfo.AesCbcKey) = False Then Return False

            If Me.AesCtr.Equals(objInfo.AesCtr) = False Then Return False

            If Me.AesCtrKey.Equals(objInfo.AesCtrKey) = False Then Return False

            If Me.AesGcm.Equals(objInfo.AesGcm) = False Then Return False

            If Me.AesGcmKey.Equals(objInfo.AesGcmKey) = False Then Return False

            If Me.AesGcm64.Equals(objInfo.AesGcm64) = False Then Return False

            If Me.AesGcm64Key.Equals(objInfo.AesGcm64Key) = False Then Return False

            If Me.AesGmac.Equals(objInfo.AesGmac) = False Then Return False

            If Me.AesGmacKey.Equals(objInfo.AesGmacKey) = False Then Return False

            If Me.AesNull.Equals(objInfo.AesNull) = False Then Return False

            Return True

        End Function

    End Class
End Namespace
