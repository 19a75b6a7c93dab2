' Groups a Name item and a BoxID item. Copy and Equals each handle exactly these two properties.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CBoxMode
#Region "メンバ変数"
    Private myName As New CDefineItem
    Private myBoxID As New CDefineItem
#End Region
#Region "プロパティ"
    Public Property Name() As CDefineItem
      Get
        Return myName
      End Get
      Set(ByVal value As CDefineItem)
        myName = value
      End Set
    End Property
    Public Property BoxID() As CDefineItem
      Get
        Return myBoxID
      End Get
      Set(ByVal value As CDefineItem)
        myBoxID = value
      End Set
    End Property
#End Region
    ''' <summary>
    ''' Name and BoxID are assigned directly rather than duplicated through a Copy call.
    ''' </summary>
    Public Function Copy() As CBoxMode
      Dim copyObj As New CBoxMode
      copyObj.Name = Me.Name
      copyObj.BoxID = Me.BoxID
      Return copyObj
    End Function
    ''' <summary>
    ''' This overloads Object.Equals rather than overriding it. It runs only when the call passes an
    ''' argument typed as CBoxMode; through an Object reference, the inherited Object.Equals is
    ''' used.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CBoxMode) As Boolean
      ' Name
      If Me.Name.Equals(objInfo.Name) = False Then Return False
      ' BoxID
      If Me.BoxID.Equals(objInfo.BoxID) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
