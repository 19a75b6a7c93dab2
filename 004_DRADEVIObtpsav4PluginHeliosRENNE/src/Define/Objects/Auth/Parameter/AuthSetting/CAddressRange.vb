' Holds one address range entry as three CDefineItem values: an index plus a start address and an
' end address. Nothing here checks that the start comes before the end or parses the addresses.
' The class only stores the items, copies them into a new object and compares them pairwise.
Namespace Define.Objects.Auth.Parameter.AuthSetting

    Public Class CAddressRange
        Private myIndex As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myStartAddress As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myEndAddress As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        Public Property Index() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myIndex)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myIndex = Value
            End Set
        End Property
        Public Property StartAddress() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myStartAddress)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myStartAddress = Value
            End Set
        End Property
        Public Property EndAddress() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myEndAddress)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEndAddress = Value
            End Set
        End Property

        ''' <summary>
        ''' All three items are created up front, so a default range has non-Nothing Index,
        ''' StartAddress and EndAddress for Copy and Equals to use.
        ''' </summary>
        Public Sub New()
            myIndex = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myStartAddress = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            myEndAddress = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub
        Public Function Copy() As CAddressRange
            ' The new range receives the same three items through its setters, replacing the items
            ' its own constructor created; CDefineItem.Copy is not called.
            Return New CAddressRange With {.Index = Index, .StartAddress = StartAddress, .EndAddress = EndAddress}
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing. Index takes part in the comparison, so two ranges with
        ''' equal start and end addresses but different indexes are not equal.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CAddressRange) As Boolean
            If Not Index.Equals(objInfo.Index) Then
                Return (False)
            End If
            ' The addresses are compared only through CDefineItem's Equals, with no numeric or
            ' textual interpretation, and the end address is checked only if the start address
            ' matched.
            If Not StartAddress.Equals(objInfo.StartAddress) Then
                Return (False)
            End If
            If Not EndAddress.Equals(objInfo.EndAddress) Then
                Return (False)
            End If

            Return (True)
        End Function

    End Class
End Namespace
