' Pairs an ArraySize item with a BoxJobID item. Copy and Equals both walk these two properties, so
' a new property must be added to both methods.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CBoxJobIDList
#Region "メンバ変数"
    Private myArraySize As New CDefineItem
    Private myBoxJobID As New CDefineItem
#End Region
#Region "プロパティ"
    Public Property ArraySize() As CDefineItem
      Get
        Return myArraySize
      End Get
      Set(ByVal value As CDefineItem)
        myArraySize = value
      End Set
    End Property

    Public Property BoxJobID() As CDefineItem
      Get
        Return myBoxJobID
      End Get
      Set(ByVal value As CDefineItem)
        myBoxJobID = value
      End Set
    End Property

#End Region
    ''' <summary>
    ''' Both items are assigned as they are, so the copy holds whatever values this instance has
    ''' when the call is made.
    ''' </summary>
    Public Function Copy() As CBoxJobIDList
      Dim copyObj As New CBoxJobIDList
      copyObj.ArraySize = Me.ArraySize
      copyObj.BoxJobID = Me.BoxJobID
      Return copyObj
    End Function
    ''' <summary>
    ''' ArraySize is compared before BoxJobID, and a mismatch returns False at once.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CBoxJobIDList) As Boolean
      ' ArraySize
      If Me.ArraySize.Equals(objInfo.ArraySize) = False Then Return False
      ' BoxJobID
      If Me.BoxJobID.Equals(objInfo.BoxJobID) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
