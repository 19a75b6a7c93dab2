' Combines a send group item with three nested settings objects, CNotificationMode, CEmailInfo and
' CAddressInfo, all created when the object is built. Copy and Equals delegate to the nested
' objects' own Copy and Equals. How deep a copy goes and what equality means for those parts are
' therefore decided by those classes. Equals checks SendGroup first, then the three nested objects
' in declaration order.
Namespace Define.Objects.Address.Parameter.Abbr
    Public Class CSendConfiguration
        Private mySendGroup As New Defines.Parameter.CDefineItem
        Private myNotificationMode As New CNotificationMode
        Private myEmailInfo As New CEmailInfo
        Private myAddressInfo As New CAddressInfo

        Public Property SendGroup() As Defines.Parameter.CDefineItem
            Get
                Return mySendGroup
            End Get
            Set(value As Defines.Parameter.CDefineItem)
                mySendGroup = value
            End Set
        End Property

        Public Property NotificationMode() As CNotificationMode
            Get
                Return myNotificationMode
            End Get
            Set(value As CNotificationMode)
                myNotificationMode = value
            End Set
        End Property

        Public Property EmailInfo() As CEmailInfo
            Get
                Return myEmailInfo
            End Get
            Set(value As CEmailInfo)
                myEmailInfo = value
            End Set
        End Property

        Public Property AddressInfo() As CAddressInfo
            Get
                Return myAddressInfo
            End Get
            Set(value As CAddressInfo)
                myAddressInfo = value
            End Set
        End Property

        ''' <summary>
        ''' SendGroup is assigned as is. The three nested objects are replaced with the results of
        ''' their own Copy calls rather than being assigned directly. If any nested property is
        ''' Nothing, its Copy call throws.
        ''' </summary>
        Public Function Copy() As CSendConfiguration
            Dim objAns As New CSendConfiguration

            objAns.SendGroup = SendGroup
            objAns.NotificationMode = NotificationMode.Copy()
            objAns.EmailInfo = EmailInfo.Copy()
            objAns.AddressInfo = AddressInfo.Copy()

            Return objAns
        End Function

        ''' <summary>
        ''' Returns False at the first differing part. The nested comparisons use the Equals methods
        ''' of CNotificationMode, CEmailInfo and CAddressInfo.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSendConfiguration) As Boolean
            If SendGroup.Equals(objInfo.SendGroup) = False Then Return False
            If NotificationMode.Equals(objInfo.NotificationMode) = False Then Return False
            If EmailInfo.Equals(objInfo.EmailInfo) = False Then Return False
            If AddressInfo.Equals(objInfo.AddressInfo) = False Then Return False

            Return True
        End Function
    End Class

End Namespace
