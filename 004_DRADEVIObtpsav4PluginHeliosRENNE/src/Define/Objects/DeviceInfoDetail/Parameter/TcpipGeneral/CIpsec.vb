' Describes the definition items of the IPsec area. It holds two IKE groups of the same Cike type,
' a CCorrespondencePartAddress group, a CProtocolAssign group, a three-level policy group, an
' Enable item and an SA group. Copy and Equals recurse through every member, and each nested
' policy class hands off one level down until the Name item is reached. Every member starts as a
' new instance from its initializer, so both methods can run on a freshly built object without
' Nothing checks. Equals compares members in declaration order and stops at the first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of Ipsec (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CIpsec
        ''' <summary>
        ''' Ike1 and Ike2 share the Cike type, but each gets its own instance, so their limits are
        ''' cloned and compared separately.
        ''' </summary>
        Public Property Ike1 As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.Cike
        Public Property Ike2 As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.Cike
        Public Property CorrespondencePartAddress As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CCorrespondencePartAddress
        Public Property ProtocolAssign As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CProtocolAssign
        ''' <summary>
        ''' The policy limits nest three levels deep: CIpsecPolicy holds CIpsecPolicyList, which
        ''' holds one CIpsecPolicyInfo whose only item is Name.
        ''' </summary>
        Public Property IpsecPolicy As New CIpsecPolicy
        Public Property Enable As New CDefineItem
        Public Property IpsecSa As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral.CIpsecSa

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

                    ''' <summary>
                    ''' This is the deepest level of the policy tree, where the outer policy Copy
                    ''' and Equals end.
                    ''' </summary>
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
        ''' Each member is replaced by its own Copy. For IpsecPolicy, that walks all three nested
        ''' levels and creates a new object at each.
        ''' </summary>
        Public Function Copy() As CIpsec
            Dim objCopy As New CIpsec
            objCopy.Ike1 = Me.Ike1.Copy()
            objCopy.Ike2 = Me.Ike2.Copy()
            objCopy.CorrespondencePartAddress = Me.CorrespondencePartAddress.Copy()
            objCopy.ProtocolAssign = Me.ProtocolAssign.Copy()
            objCopy.IpsecPolicy = Me.IpsecPolicy.Copy()
            objCopy.Enable = Me.Enable.Copy()
            ' IpsecSa takes its type from the TcpipGeneral namespace, and how deep its clone goes
            ' depends on that type's Copy.
            objCopy.IpsecSa = Me.IpsecSa.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Example: objects that differ only in the policy Name pass both IKE groups,
        ''' CorrespondencePartAddress and ProtocolAssign, then fail inside CIpsecPolicyInfo.Equals.
        ''' Enable and IpsecSa are never compared.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CIpsec) As Boolean
            If Me.Ike1.Equals(objInfo.Ike1) = False Then Return False
            If Me.Ike2.Equals(objInfo.Ike2) = False Then Return False
            If Me.CorrespondencePartAddress.Equals(objInfo.CorrespondencePartAddress) = False Then Return False
            If Me.ProtocolAssign.Equals(objInfo.ProtocolAssign) = False Then Return False
            If Me.IpsecPolicy.Equals(objInfo.IpsecPolicy) = False Then Return False
            ' Enable is compared only after every composite group above it matches.
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.IpsecSa.Equals(objInfo.IpsecSa) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
