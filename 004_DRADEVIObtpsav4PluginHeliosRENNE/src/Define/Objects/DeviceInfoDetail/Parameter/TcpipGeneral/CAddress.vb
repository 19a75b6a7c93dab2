' Describes the definition items of a TCP/IP address group: the IP definition method, an
' auto-configuration list, and address, subnet mask and gateway items. The list is two levels
' deep: CAutoConfigList holds ArraySize plus one CAutoConfig template with Index and Enable. Copy
' and Equals at every level hand off downwards to their children, so cloning or comparing CAddress
' visits all seven leaf items.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail.Parameter.TcpipGeneral
    ''' <summary>
    ''' Definition items of Address (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CAddress
        Public Property IpDefinitionMethod As New CDefineItem
        ''' <summary>
        ''' This is a nested list group, and the outer Copy and Equals reach its items only through
        ''' CAutoConfigList's own methods.
        ''' </summary>
        Public Property AutoConfigList As New CAutoConfigList
        Public Property IpAddress As New CDefineItem
        Public Property Subnetmask As New CDefineItem
        Public Property Gateway As New CDefineItem

        ''' <summary>
        ''' Definition items of AutoConfigList (limits read by Validater from the definition file).
        ''' </summary>
        Public Class CAutoConfigList
            Public Property ArraySize As New CDefineItem
            ''' <summary>
            ''' This is a single entry template, not a collection, and the ArraySize beside it is a
            ''' separate definition item.
            ''' </summary>
            Public Property AutoConfig As New CAutoConfig

            ''' <summary>
            ''' Definition items of AutoConfig (limits read by Validater from the definition file).
            ''' </summary>
            Public Class CAutoConfig
                Public Property Index As New CDefineItem
                Public Property Enable As New CDefineItem

                Public Function Copy() As CAutoConfig
                    Dim objCopy As New CAutoConfig
                    objCopy.Index = Me.Index.Copy()
                    objCopy.Enable = Me.Enable.Copy()
                    Return objCopy
                End Function

                Public Overloads Function Equals(ByVal objInfo As CAutoConfig) As Boolean
                    If Me.Index.Equals(objInfo.Index) = False Then Return False
                    If Me.Enable.Equals(objInfo.Enable) = False Then Return False
                    Return True
                End Function
            End Class

            ''' <summary>
            ''' Rebuilds the list group by copying ArraySize and then the nested entry template.
            ''' </summary>
            Public Function Copy() As CAutoConfigList
                Dim objCopy As New CAutoConfigList
                objCopy.ArraySize = Me.ArraySize.Copy()
                objCopy.AutoConfig = Me.AutoConfig.Copy()
                Return objCopy
            End Function

            Public Overloads Function Equals(ByVal objInfo As CAutoConfigList) As Boolean
                If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
                If Me.AutoConfig.Equals(objInfo.AutoConfig) = False Then Return False
                Return True
            End Function
        End Class

        Public Function Copy() As CAddress
            Dim objCopy As New CAddress
            objCopy.IpDefinitionMethod = Me.IpDefinitionMethod.Copy()
            ' Clones the two-level list group, so the new address object gets its own
            ' CAutoConfigList and CAutoConfig instances.
            objCopy.AutoConfigList = Me.AutoConfigList.Copy()
            objCopy.IpAddress = Me.IpAddress.Copy()
            objCopy.Subnetmask = Me.Subnetmask.Copy()
            objCopy.Gateway = Me.Gateway.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Example: suppose the only difference is AutoConfig's Enable. IpDefinitionMethod passes,
        ''' then CAutoConfigList.Equals passes ArraySize, and CAutoConfig.Equals passes Index but
        ''' fails on Enable, so False comes back before IpAddress is compared.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAddress) As Boolean
            If Me.IpDefinitionMethod.Equals(objInfo.IpDefinitionMethod) = False Then Return False
            If Me.AutoConfigList.Equals(objInfo.AutoConfigList) = False Then Return False
            If Me.IpAddress.Equals(objInfo.IpAddress) = False Then Return False
            If Me.Subnetmask.Equals(objInfo.Subnetmask) = False Then Return False
            If Me.Gateway.Equals(objInfo.Gateway) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
