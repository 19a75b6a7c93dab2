' Holds three CDefineItem values, an index, an entry and a domain item, as one record that can be
' copied and compared as a value. The constructor fills every field with a new CDefineItem, so the
' properties start out non-Nothing. Copy builds a new record from the current items. The typed
' Equals compares the three items pairwise in a fixed order and stops at the first difference.
Namespace Define.Objects.Auth.Parameter.AuthSetting

    Public Class CActiveDirectoryDomainInfo
        Private myIndex As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myEntry As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myActiveDirectoryDomain As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        Public Property Index() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myIndex)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myIndex = Value
            End Set
        End Property

        Public Property Entry() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myEntry)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEntry = Value
            End Set
        End Property

        Public Property ActiveDirectoryDomain() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myActiveDirectoryDomain)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myActiveDirectoryDomain = Value
            End Set
        End Property

        ''' <summary>
        ''' Creating all three items here means a freshly made record never returns Nothing from its
        ''' getters, so Copy and Equals can use the items directly.
        ''' </summary>
        Public Sub New()
            myIndex = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myEntry = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myActiveDirectoryDomain = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        Public Function Copy() As CActiveDirectoryDomainInfo
            ' The object initializer runs the parameterless constructor first, and the
            ' constructor's three new items are then replaced at once. The replacements are the
            ' source's items, passed through the setters as they are, without calling any Copy on
            ' them.
            Return New CActiveDirectoryDomainInfo With {.Index = Me.Index, .Entry = Me.Entry, .ActiveDirectoryDomain = Me.ActiveDirectoryDomain}
        End Function

        ''' <summary>
        ''' This is Overloads rather than Overrides, so only calls whose argument is a
        ''' CActiveDirectoryDomainInfo reach this comparison, as
        ''' CActiveDirectoryDomainInfoList.Equals does. Object.Equals(Object) is left unchanged.
        ''' objInfo must not be Nothing, because its properties are read without a check.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CActiveDirectoryDomainInfo) As Boolean
            ' Each check returns False at the first differing item, and later items are not
            ' compared. True is reached only when Index, Entry and ActiveDirectoryDomain all match
            ' under CDefineItem's own Equals.
            If Not Index.Equals(objInfo.Index) Then
                Return (False)
            End If
            If Not Entry.Equals(objInfo.Entry) Then
                Return (False)
            End If
            If Not ActiveDirectoryDomain.Equals(objInfo.ActiveDirectoryDomain) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
