Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of Ipsec (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CIpsec
        Public Property Ike1 As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.Cike
        Public Property Ike2 As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.Cike
        Public Property CorrespondencePartAddress As New CCorrespondencePartAddress
        Public Property ProtocolAssign As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CProtocolAssign
        Public Property IpsecPolicy As New CIpsecPolicy
        Public Property Enable As New CDefineItem
        Public Property IpsecSa As New CIpsecSa

        ''' <summary>
        ''' Definition items of CorrespondencePartAddress (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CCorrespondencePartAddress
            Public Property PfsInfoList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CPfsInfoList

            Public Function Copy() As CCorrespondencePartAddress
                Dim objCopy As New CCorrespondencePartAddress
                objCopy.PfsInfoList = Me.PfsInfoList.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CCorrespondencePartAddress) As Boolean
                If Me.PfsInfoList.Equals(objInfo.PfsInfoList) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of IpsecPolicy (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CIpsecPolicy
            Public Property IpsecPolicyList As New CIpsecPolicyList

            ''' <summary>
            ''' Definition items of IpsecPolicyList (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CIpsecPolicyList
                Public Property IpsecPolicyInfo As New CIpsecPolicyInfo

                ''' <summary>
                ''' Definition items of IpsecPolicyInfo (limits read by Validater from the definition file).
                ''' </summary>
                Public Class CIpsecPolicyInfo
                    Public Property Name As New CDefineItem

                    Public Function Copy() As CIpsecPolicyInfo
                        Dim objCopy As New CIpsecPolicyInfo
                        objCopy.Name = Me.Name.Copy()
                        Return objCopy
                    End Function

                    Public Overloads Function Equals(ByVal objInfo As CIpsecPolicyInfo) As Boolean
                        If Me.Name.Equals(objInfo.Name) = False Then Return False
                        Return True
                    End Function
                End Class

                Public Function Copy() As CIpsecPolicyList
                    Dim objCopy As New CIpsecPolicyList
                    objCopy.IpsecPolicyInfo = Me.IpsecPolicyInfo.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CIpsecPolicyList) As Boolean
                    If Me.IpsecPolicyInfo.Equals(objInfo.IpsecPolicyInfo) = False Then Return False
                    Return True
                End Function
            End Class

            Public Function Copy() As CIpsecPolicy
                Dim objCopy As New CIpsecPolicy
                objCopy.IpsecPolicyList = Me.IpsecPolicyList.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CIpsecPolicy) As Boolean
                If Me.IpsecPolicyList.Equals(objInfo.IpsecPolicyList) = False Then Return False
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Definition items of IpsecSa (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CIpsecSa
            Public Property IpsecSaInfoList As New CIpsecSaInfoList

            ''' <summary>
            ''' Definition items of IpsecSaInfoList (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CIpsecSaInfoList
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

                Public Function Copy() As CIpsecSaInfoList
                    Dim objCopy As New CIpsecSaInfoList
                    objCopy.ArraySize = Me.ArraySize.Copy()
                    objCopy.IpsecSaInfo = Me.IpsecSaInfo.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CIpsecSaInfoList) As Boolean
                    If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                    If Me.IpsecSaInfo.Equals(objInfo.IpsecSaInfo) = False Then Return False
                    Return True
                End Function
            End Class

            Public Function Copy() As CIpsecSa
                Dim objCopy As New CIpsecSa
                objCopy.IpsecSaInfoList = Me.IpsecSaInfoList.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CIpsecSa) As Boolean
                If Me.IpsecSaInfoList.Equals(objInfo.IpsecSaInfoList) = False Then Return False
                Return True
            End Function
        End Class

        Public Function Copy() As CIpsec
            Dim objCopy As New CIpsec
            objCopy.Ike1 = Me.Ike1.Copy()
            objCopy.Ike2 = Me.Ike2.Copy()
            objCopy.CorrespondencePartAddress = Me.CorrespondencePartAddress.Copy()
            objCopy.ProtocolAssign = Me.ProtocolAssign.Copy()
            objCopy.IpsecPolicy = Me.IpsecPolicy.Copy()
            objCopy.Enable = Me.Enable.Copy()
            objCopy.IpsecSa = Me.IpsecSa.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CIpsec) As Boolean
            If Me.Ike1.Equals(objInfo.Ike1) = False Then Return False
            If Me.Ike2.Equals(objInfo.Ike2) = False Then Return False
            If Me.CorrespondencePartAddress.Equals(objInfo.CorrespondencePartAddress) = False Then Return False
            If Me.ProtocolAssign.Equals(objInfo.ProtocolAssign) = False Then Return False
            If Me.IpsecPolicy.Equals(objInfo.IpsecPolicy) = False Then Return False
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.IpsecSa.Equals(objInfo.IpsecSa) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
