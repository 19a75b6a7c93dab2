' Holds three CDefineItem settings, Category, Type and Attribute, and lets callers duplicate and
' compare them as a group. Copy builds a new instance from the current property values. Equals
' compares the same three properties in a fixed order, so any new property must be added to both
' methods.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CBoxAttribute
#Region "メンバ変数"
    Private myCategory As New CDefineItem
    Private myType As New CDefineItem
    Private myAttribute As New CDefineItem
#End Region
#Region "プロパティ"
    Public Property Category() As CDefineItem
      Get
        Return myCategory
      End Get
      Set(ByVal value As CDefineItem)
        myCategory = value
      End Set
    End Property
    Public Property Type() As CDefineItem
      Get
        Return myType
      End Get
      Set(ByVal value As CDefineItem)
        myType = value
      End Set
    End Property
    Public Property Attribute() As CDefineItem
      Get
        Return myAttribute
      End Get
      Set(ByVal value As CDefineItem)
        myAttribute = value
      End Set
    End Property
#End Region
    ''' <summary>
    ''' Each property is assigned directly, with no Copy call on the CDefineItem values themselves.
    ''' </summary>
    Public Function Copy() As CBoxAttribute
      Dim copyObj As New CBoxAttribute
      copyObj.Category = Me.Category
      copyObj.Type = Me.Type
      copyObj.Attribute = Me.Attribute
      Return copyObj
    End Function
    ''' <summary>
    ''' Stops at the first property whose CDefineItem.Equals returns False. objInfo must not be
    ''' Nothing, because its properties are read without a check.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CBoxAttribute) As Boolean
      ' Category
      If Me.Category.Equals(objInfo.Category) = False Then Return False
      ' Type
      If Me.Type.Equals(objInfo.Type) = False Then Return False
      ' Attribute
      If Me.Attribute.Equals(objInfo.Attribute) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
