' Holds two CDefineItem values, ArraySize and Page, side by side. Nothing in this class ties Page
' to ArraySize, so callers must keep any agreement between them.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CPageList
    Private myArraySize As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myPage As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property ArraySize() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myArraySize
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myArraySize = value
        End Set
    End Property

    Public Property Page() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myPage
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myPage = value
        End Set
    End Property


    Public Sub New()

    End Sub

    ''' <summary>
    ''' Both values are assigned to the new instance as they stand, without a Copy call on either.
    ''' </summary>
    Public Function Copy() As CPageList
        Return New CPageList With {
            .ArraySize = Me.ArraySize,
            .Page = Me.Page
        }
    End Function

    ''' <summary>
    ''' Compares ArraySize first and Page second, returning False at the first difference. objInfo
    ''' must not be Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPageList) As Boolean
        If ArraySize.Equals(objInfo.ArraySize) = False Then
            Return False
        End If
        If Page.Equals(objInfo.Page) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
