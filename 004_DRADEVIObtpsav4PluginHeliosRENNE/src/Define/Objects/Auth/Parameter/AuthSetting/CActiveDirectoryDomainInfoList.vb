' Pairs an ArraySize item with one CActiveDirectoryDomainInfo record; despite the List in its
' name, it holds a single record rather than a collection. Copy and Equals hand the nested record
' to that record's own Copy and typed Equals.
Namespace Define.Objects.Auth.Parameter.AuthSetting

    Public Class CActiveDirectoryDomainInfoList
        Private myArraySize As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myActiveDirectoryDomainInfo As CActiveDirectoryDomainInfo
        Public Property ArraySize() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myArraySize)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myArraySize = Value
            End Set
        End Property

        Public Property ActiveDirectoryDomainInfo() As CActiveDirectoryDomainInfo
            Get
                Return (myActiveDirectoryDomainInfo)
            End Get
            Set(ByVal Value As CActiveDirectoryDomainInfo)
                myActiveDirectoryDomainInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' Both members exist after construction, so Copy and Equals can call into the nested
        ''' record without a check.
        ''' </summary>
        Public Sub New()
            myArraySize = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myActiveDirectoryDomainInfo = New CActiveDirectoryDomainInfo
        End Sub
        Public Function Copy() As CActiveDirectoryDomainInfoList
            ' ArraySize is passed over as the same item, while the nested record goes through
            ' CActiveDirectoryDomainInfo.Copy, which builds a new record object.
            Return New CActiveDirectoryDomainInfoList With {.ArraySize = ArraySize, .ActiveDirectoryDomainInfo = Me.ActiveDirectoryDomainInfo.Copy()}
        End Function

        Public Overloads Function Equals(ByVal objInfo As CActiveDirectoryDomainInfoList) As Boolean
            If Not ArraySize.Equals(objInfo.ArraySize) Then
                Return (False)
            End If
            ' This resolves to CActiveDirectoryDomainInfo's typed Equals overload, so the nested
            ' record is compared item by item rather than by reference.
            If Not Me.ActiveDirectoryDomainInfo.Equals(objInfo.ActiveDirectoryDomainInfo) Then
                Return (False)
            End If

            Return (True)
        End Function

    End Class
End Namespace
