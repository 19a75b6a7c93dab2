' Holds one setting item per encryption algorithm choice: DES-CBC, 3DES-CBC, AES-CBC and an
' AES-CBC key item. It offers a Copy and a member-wise Equals.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Makes XmlSerializer name the root element EncryptionAlgorithmInfo instead of using the class
    ''' name.
    ''' </summary>
    <Xml.Serialization.XmlRoot("EncryptionAlgorithmInfo")>
    Public Class CEncryptionAlgorithmInfo

        Public Property DesCbc As New Defines.Parameter.CDefineItem

        Public Property Des3Cbc As New Defines.Parameter.CDefineItem

        Public Property AesCbc As New Defines.Parameter.CDefineItem

        Public Property AesCbcKey As New Defines.Parameter.CDefineItem

        ''' <summary>
        ''' All four items are assigned as is, without calling their Copy.
        ''' </summary>
        Public Function Copy() As CEncryptionAlgorithmInfo

            Return New CEncryptionAlgorithmInfo With {
               .DesCbc = Me.DesCbc,
               .Des3Cbc = Me.Des3Cbc,
               .AesCbc = Me.AesCbc,
               .AesCbcKey = Me.AesCbcKey
            }

        End Function

        ''' <summary>
        ''' Returns False on the first differing item, checked in declaration order.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CEncryptionAlgorithmInfo) As Boolean

            If Me.DesCbc.Equals(objInfo.DesCbc) = False Then Return False

            If Me.Des3Cbc.Equals(objInfo.Des3Cbc) = False Then Return False

            If Me.AesCbc.Equals(objInfo.AesCbc) = False Then Return False

            If Me.AesCbcKey.Equals(objInfo.AesCbcKey) = False Then Return False

            Return True

        End Function

    End Class
End Namespace
