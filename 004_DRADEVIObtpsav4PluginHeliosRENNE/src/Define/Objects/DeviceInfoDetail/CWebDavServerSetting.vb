' Holds the three definition items for the WebDAV server group and offers a clone and a typed
' comparison. Copy fills a new instance from each item's own Copy. Equals compares Enable, Ssl and
' CounterPassword in that order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
    ''' <summary>
    ''' Definition items of WebDavServerSetting (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CWebDavServerSetting
        Public Property Enable As New CDefineItem
        Public Property Ssl As New CDefineItem
        Public Property CounterPassword As New CDefineItem

        Public Function Copy() As CWebDavServerSetting
            Dim objCopy As New CWebDavServerSetting
            objCopy.Enable = Me.Enable.Copy()
            objCopy.Ssl = Me.Ssl.Copy()
            objCopy.CounterPassword = Me.CounterPassword.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' If only Ssl differs, Enable passes, Ssl returns False and CounterPassword is never read.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CWebDavServerSetting) As Boolean
            If Me.Enable.Equals(objInfo.Enable) = False Then Return False
            If Me.Ssl.Equals(objInfo.Ssl) = False Then Return False
            If Me.CounterPassword.Equals(objInfo.CounterPassword) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
