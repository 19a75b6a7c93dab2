' Bundles five CDefineItem settings named for an Active Directory domain, timeout, site name,
' domain controller host name and SRV record. The constructor creates every item, so a new object
' never exposes Nothing. Copy rebuilds the object from the current items. The typed Equals
' compares all five in a fixed order and stops at the first difference. No item is derived from
' another, and each property reads and writes only its own field.
Namespace Define.Objects.Auth.Parameter.AuthSetting

    Public Class CActiveDirectoryInfo
        ''' <summary>
        ''' Each field below is exposed by exactly one property of matching name, and no two
        ''' properties share a field, unlike CAuthCashExpirationDate.
        ''' </summary>
        Private myActiveDirectoryDomain As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myActiveDirectoryTimeout As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myActiveDirectorySiteName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myActiveDirectoryDCHostName As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myActiveDirectorySRVReord As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Public Property ActiveDirectoryDomain() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myActiveDirectoryDomain)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myActiveDirectoryDomain = Value
            End Set
        End Property

        Public Property ActiveDirectoryTimeout() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myActiveDirectoryTimeout)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myActiveDirectoryTimeout = Value
            End Set
        End Property

        Public Property ActiveDirectorySRVReord() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myActiveDirectorySRVReord)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myActiveDirectorySRVReord = Value
            End Set
        End Property

        Public Property ActiveDirectoryDCHostName() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myActiveDirectoryDCHostName)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myActiveDirectoryDCHostName = Value
            End Set
        End Property

        Public Property ActiveDirectorySiteName() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myActiveDirectorySiteName)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myActiveDirectorySiteName = Value
            End Set
        End Property

        ''' <summary>
        ''' The fields are created in a different order from their declaration, which has no effect
        ''' because each New is independent. What matters is that all five exist before Copy or
        ''' Equals is called.
        ''' </summary>
        Public Sub New()
            myActiveDirectoryDomain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myActiveDirectoryTimeout = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myActiveDirectoryDCHostName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myActiveDirectorySiteName = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myActiveDirectorySRVReord = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        Public Function Copy() As CActiveDirectoryInfo
            ' Passes all five current items into the new object's setters without copying them,
            ' and the initializer overwrites the five items the constructor has just made. A
            ' property added to this class must be added here too, or the copy keeps the
            ' constructor's fresh default item for it.
            Return New CActiveDirectoryInfo With {.ActiveDirectoryDomain = ActiveDirectoryDomain, .ActiveDirectoryTimeout = ActiveDirectoryTimeout, .ActiveDirectorySiteName = ActiveDirectorySiteName, .ActiveDirectoryDCHostName = ActiveDirectoryDCHostName, .ActiveDirectorySRVReord = ActiveDirectorySRVReord}
        End Function

        ''' <summary>
        ''' This typed overload is chosen for calls whose argument is statically a
        ''' CActiveDirectoryInfo; calls made through Object use the inherited Equals instead.
        ''' objInfo must not be Nothing, since its properties are read without a check.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CActiveDirectoryInfo) As Boolean
            ' The checks run in this order: domain, timeout, DC host name, site name, SRV record.
            ' If two objects differ only in site name, the first three checks pass and the fourth
            ' returns False, so the SRV item is never compared.
            If Not ActiveDirectoryDomain.Equals(objInfo.ActiveDirectoryDomain) Then
                Return (False)
            End If
            If Not ActiveDirectoryTimeout.Equals(objInfo.ActiveDirectoryTimeout) Then
                Return (False)
            End If
            If Not ActiveDirectoryDCHostName.Equals(objInfo.ActiveDirectoryDCHostName) Then
                Return (False)
            End If
            If Not ActiveDirectorySiteName.Equals(objInfo.ActiveDirectorySiteName) Then
                Return (False)
            End If
            ' A new property must also get a check here; otherwise two objects that differ only in
            ' that property still compare as equal.
            If Not ActiveDirectorySRVReord.Equals(objInfo.ActiveDirectorySRVReord) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
