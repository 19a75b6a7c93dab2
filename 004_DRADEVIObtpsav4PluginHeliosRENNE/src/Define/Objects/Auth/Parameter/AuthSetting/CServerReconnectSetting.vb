' Holds a reconnect item and an interval time item. The XmlType attribute sets the type name
' XmlSerializer uses for this class to ServerReconnectSetting. The constructor creates both items.
' Copy hands a new instance this one's two items through the setters, and Equals compares
' ServerReconnect before IntervalTime.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports System.Xml.Serialization

Namespace Define.Objects.Auth.Parameter.AuthSetting
    <XmlType(TypeName:="ServerReconnectSetting")> _
    Public Class CServerReconnectSetting
#Region "Fields"
        Private myServerReconnect As CDefineItem
        Private myIntervalTime As CDefineItem
#End Region

#Region "Properties"
        Public Property ServerReconnect() As CDefineItem
            Get
                Return myServerReconnect
            End Get
            Set(ByVal value As CDefineItem)
                myServerReconnect = value
            End Set
        End Property

        Public Property IntervalTime() As CDefineItem
            Get
                Return myIntervalTime
            End Get
            Set(ByVal value As CDefineItem)
                myIntervalTime = value
            End Set
        End Property

#End Region

#Region "Constructors"
        ''' <summary>
        ''' Both items exist from construction onward, which Equals needs because it calls Equals on
        ''' each of them.
        ''' </summary>
        Public Sub New()
            myServerReconnect = New CDefineItem
            myIntervalTime = New CDefineItem
        End Sub
#End Region
#Region "Methods"
        Public Function Copy() As CServerReconnectSetting
            Dim NewServerReconnectagSetting As CServerReconnectSetting

            NewServerReconnectagSetting = New CServerReconnectSetting
            ' There is no CDefineItem.Copy call here. CSimpleServerGroupInfo.Copy and
            ' CServerSetting.Copy both rely on this method for their nested reconnect setting.
            NewServerReconnectagSetting.ServerReconnect = Me.ServerReconnect
            NewServerReconnectagSetting.IntervalTime = Me.IntervalTime

            Return NewServerReconnectagSetting
        End Function

        Public Function Equals(ByVal objInfo As CServerReconnectSetting) As Boolean

            ' A Nothing objInfo throws on this first access. A False result from either item ends
            ' the comparison early.
            If Me.ServerReconnect.Equals(objInfo.ServerReconnect) = False Then
                Return False
            End If

            If Me.IntervalTime.Equals(objInfo.IntervalTime) = False Then
                Return False
            End If

            Return True
        End Function
#End Region
    End Class
End Namespace
