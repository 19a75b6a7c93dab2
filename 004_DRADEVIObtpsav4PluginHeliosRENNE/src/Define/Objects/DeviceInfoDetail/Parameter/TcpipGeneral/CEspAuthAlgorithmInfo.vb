' Holds one setting item per ESP authentication algorithm choice, including key and XCBC-related
' items. It offers a Copy and a member-wise Equals over all six items.
Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' XmlSerializer uses EspAuthAlgorithmInfo as the root element name instead of the class name.
    ''' </summary>
    <Xml.Serialization.XmlRoot("EspAuthAlgorithmInfo")>
    Public Class CEspAuthAlgorithmInfo

        Public Property Md5 As New Defines.Parameter.CDefineItem

        Public Property Sha1 As New Defines.Parameter.CDefineItem

        Public Property Sha2 As New Defines.Parameter.CDefineItem

        Public Property Sha2Key As New Defines.Parameter.CDefineItem

        Public Property AesXcbc As New Defines.Parameter.CDefineItem

        Public Property EspAuthAlgorithmXcbc As New Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Each of the six items is assigned as is into the new object; none is passed through a
        ''' Copy of its own.
        ''' </summary>
        Public Function Copy() As CEspAuthAlgorithmInfo

            Return New CEspAuthAlgorithmInfo With {
                .Md5 = Me.Md5,
                .Sha1 = Me.Sha1,
                .Sha2 = Me.Sha2,
                .Sha2Key = Me.Sha2Key,
                .AesXcbc = Me.AesXcbc,
                .EspAuthAlgorithmXcbc = Me.EspAuthAlgorithmXcbc
            }

        End Function

        ''' <summary>
        ''' Declared Overloads rather than Overrides, so it runs only when the argument is
        ''' statically typed CEspAuthAlgorithmInfo.
        ''' </summary>
        Public Overloads Function Equals(objInfo As CEspAuthAlgorithmInfo) As Boolean

            If Me.Md5.Equals(objInfo.Md5) = False Then Return False

            If Me.Sha1.Equals(objInfo.Sha1) = False Then Return False

            If Me.Sha2.Equals(objInfo.Sha2) = False Then Return False

            If Me.Sha2Key.Equals(objInfo.Sha2Key) = False Then Return False

            If Me.AesXcbc.Equals(objInfo.AesXcbc) = False Then Return False

            If Me.EspAuthAlgorithmXcbc.Equals(objInfo.EspAuthAlgorithmXcbc) = False Then Return False

            Return True

        End Function

    End Class
End Namespace
