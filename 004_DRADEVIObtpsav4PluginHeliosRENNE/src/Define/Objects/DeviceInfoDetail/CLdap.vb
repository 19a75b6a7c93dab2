' Keeps the Enable item, the DefaultServer item and the nested server list, and copies or compares
' all three together.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of Ldap (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CLdap
        Public Property Enable As New CDefineItem
        Public Property DefaultServer As New CDefineItem
        Public Property ServerList As New Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.Parameter.Ldap.CServerList

        Public Function Copy() As CLdap
            Dim objCopy As New CLdap
            objCopy.Enable = Me.Enable.Copy()
            objCopy.DefaultServer = Me.DefaultServer.Copy()
            objCopy.ServerList = Me.ServerList.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' Enable and DefaultServer are checked before the server list, so a difference in either
        ''' ends the comparison without calling ServerList.Equals.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CLdap) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.DefaultServer.Equals(objInfo.DefaultServer) = False Then Return False
            If Me.ServerList.Equals(objInfo.ServerList) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
