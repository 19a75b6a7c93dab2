' Holds the IPsec security-association definition items as a fixed tree of nested classes:
' CIpsecSa wraps one CIpsecSaInfoList, which pairs an ArraySize item with a single CIpsecSaInfo,
' which owns eight plain items and a CIpsecManual group of six more. Copy and Equals follow the
' same path from the top to the leaves, each level delegating to the level below. The property
' declarations, Copy and Equals therefore have to list the same members at every level.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of IpsecSa (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CIpsecSa
        ''' <summary>
        ''' The initializer builds this with each new CIpsecSa, so a fresh tree has no Nothing at
        ''' any level until a caller assigns Nothing through the public setter.
        ''' </summary>
        Public Property IpsecSaInfoList As New CIpsecSaInfoList

        ''' <summary>
        ''' Definition items of IpsecSaInfoList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CIpsecSaInfoList
            ''' <summary>
            ''' ArraySize is its own item beside the entry; the class holds one IpsecSaInfo object
            ''' and no collection.
            ''' </summary>
            Public Property ArraySize As New CDefineItem
            Public Property IpsecSaInfo As New CIpsecSaInfo

            ''' <summary>
            ''' Definition items of IpsecSaInfo (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CIpsecSaInfo
                Public Property Index As New CDefineItem
                Public Property Entry As New CDefineItem
                Public Property SecurityProtocol As New CDefineItem
                Public Property EspEncryptionAlgorithm As New CDefineItem
                Public Property EspAuthAlgorithm As New CDefineItem
                Public Property AhAuthAlgorithm As New CDefineItem
                Public Property Name As New CDefineItem
                Public Property ScrapTime As New CDefineItem
                ''' <summary>
                ''' The manual-keying items sit one level lower, so Copy and Equals here reach them
                ''' only through CIpsecManual's own methods.
                ''' </summary>
                Public Property IpsecManual As New CIpsecManual

                ''' <summary>
                ''' Definition items of IpsecManual (limits read by Validater from the definition file).
                ''' </summary>
                Public Class CIpsecManual
                    Public Property SaManualRcvSaIndex As New CDefineItem
                    Public Property SaManualSendSaIndex As New CDefineItem
                    Public Property ManualRcvEncKey As New CDefineItem
                    Public Property ManualSendEncKey As New CDefineItem
                    Public Property ManualRcvAuthKey As New CDefineItem
                    Public Property ManualSendAuthKey As New CDefineItem

                    ''' <summary>
                    ''' Starts from a new instance whose initializers already built six items, then
                    ''' overwrites each one with the source item's Copy. A property added to the
                    ''' class but not assigned here would keep its fresh default in the copy instead
                    ''' of the source's value.
                    ''' </summary>
                    Public Function Copy() As CIpsecManual
                        Dim objCopy As New CIpsecManual
                        objCopy.SaManualRcvSaIndex = Me.SaManualRcvSaIndex.Copy()
                        objCopy.SaManualSendSaIndex = Me.SaManualSendSaIndex.Copy()
                        objCopy.ManualRcvEncKey = Me.ManualRcvEncKey.Copy()
                        objCopy.ManualSendEncKey = Me.ManualSendEncKey.Copy()
                        objCopy.ManualRcvAuthKey = Me.ManualRcvAuthKey.Copy()
                        objCopy.ManualSendAuthKey = Me.ManualSendAuthKey.Copy()
                        Return objCopy
                    End Function

                    ''' <summary>
                    ''' Compares the six items in declaration order and returns False at the first
                    ''' mismatch, so later items are not compared. objInfo must not be Nothing,
                    ''' because reading its first property would throw NullReferenceException. This
                    ''' is an overload, not an override, so it is picked only when the argument's
                    ''' static type is CIpsecManual.
                    ''' </summary>
                    Public Overloads Function Equals(ByVal objInfo As CIpsecManual) As Boolean
                        If Me.SaManualRcvSaIndex.Equals(objInfo.SaManualRcvSaIndex) = False Then Return False
                        If Me.SaManualSendSaIndex.Equals(objInfo.SaManualSendSaIndex) = False Then Return False
                        If Me.ManualRcvEncKey.Equals(objInfo.ManualRcvEncKey) = False Then Return False
                        If Me.ManualSendEncKey.Equals(objInfo.ManualSendEncKey) = False Then Return False
                        If Me.ManualRcvAuthKey.Equals(objInfo.ManualRcvAuthKey) = False Then Return False
                        If Me.ManualSendAuthKey.Equals(objInfo.ManualSendAuthKey) = False Then Return False
                        Return True
                    End Function
                End Class

                ''' <summary>
                ''' The eight plain items are copied one by one, then IpsecManual goes through
                ''' CIpsecManual.Copy, which gives the result a new manual group rather than the
                ''' source's reference.
                ''' </summary>
                Public Function Copy() As CIpsecSaInfo
                    Dim objCopy As New CIpsecSaInfo
                    objCopy.Index = Me.Index.Copy()
                    objCopy.Entry = Me.Entry.Copy()
                    objCopy.SecurityProtocol = Me.SecurityProtocol.Copy()
                    objCopy.EspEncryptionAlgorithm = Me.EspEncryptionAlgorithm.Copy()
                    objCopy.EspAuthAlgorithm = Me.EspAuthAlgorithm.Copy()
                    objCopy.AhAuthAlgorithm = Me.AhAuthAlgorithm.Copy()
                    objCopy.Name = Me.Name.Copy()
                    objCopy.ScrapTime = Me.ScrapTime.Copy()
                    objCopy.IpsecManual = Me.IpsecManual.Copy()
                    Return objCopy
                End Function

                ''' <summary>
                ''' The nested IpsecManual is compared last, so a difference in Index or Entry
                ''' returns False before any of the six manual items is examined.
                ''' </summary>
                Public Overloads Function Equals(ByVal objInfo As CIpsecSaInfo) As Boolean
                    If Me.Index.Equals(objInfo.Index) = False Then Return False
                    If Me.Entry.Equals(objInfo.Entry) = False Then Return False
                    If Me.SecurityProtocol.Equals(objInfo.SecurityProtocol) = False Then Return False
                    If Me.EspEncryptionAlgorithm.Equals(objInfo.EspEncryptionAlgorithm) = False Then Return False
                    If Me.EspAuthAlgorithm.Equals(objInfo.EspAuthAlgorithm) = False Then Return False
                    If Me.AhAuthAlgorithm.Equals(objInfo.AhAuthAlgorithm) = False Then Return False
                    If Me.Name.Equals(objInfo.Name) = False Then Return False
                    If Me.ScrapTime.Equals(objInfo.ScrapTime) = False Then Return False
                    If Me.IpsecManual.Equals(objInfo.IpsecManual) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Example: CIpsecSa.Copy calls this, which calls CIpsecSaInfo.Copy, which calls
            ''' CIpsecManual.Copy. One top-level call therefore produces a new object at each of the
            ''' four class levels.
            ''' </summary>
            Public Function Copy() As CIpsecSaInfoList
                Dim objCopy As New CIpsecSaInfoList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.IpsecSaInfo = Me.IpsecSaInfo.Copy()
                Return objCopy
            End Function

            ''' <summary>
            ''' ArraySize is checked before the entry, so two lists with different sizes compare
            ''' unequal without the entry being examined.
            ''' </summary>
            Public Overloads Function Equals(ByVal objInfo As CIpsecSaInfoList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.IpsecSaInfo.Equals(objInfo.IpsecSaInfo) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' IpsecSaInfoList is the only state, so the whole tree copy is delegated to it.
        ''' </summary>
        Public Function Copy() As CIpsecSa
            Dim objCopy As New CIpsecSa
            objCopy.IpsecSaInfoList = Me.IpsecSaInfoList.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Equal exactly when the list levels are equal, and that check walks down to the manual
        ''' keys.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CIpsecSa) As Boolean
            If Me.IpsecSaInfoList.Equals(objInfo.IpsecSaInfoList) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
