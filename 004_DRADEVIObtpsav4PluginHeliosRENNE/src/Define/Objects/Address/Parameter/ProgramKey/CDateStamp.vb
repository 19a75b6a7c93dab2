' Describes a date stamp: enable and first-page-only flags, date and time formats, character size
' in two forms, position, a nested position adjustment, and colour. Copy creates a new object,
' assigns the eight CDefineItem values directly, and duplicates PositionAdjust through
' CPositionAdjust.Copy. Equals walks the same nine properties in declaration order and stops at
' the first difference. Both methods must be edited together when a property is added, or the new
' property is dropped on copy or ignored in comparison.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CDateStamp
#Region "メンバ変数"
    Private myEnable As New CDefineItem
    Private myOnly1stPage As New CDefineItem
    Private myDateType As New CDefineItem
    Private myTimeType As New CDefineItem
    ''' <summary>
    ''' CharacterSize and CharacterPoint are separate properties, and both take part in Copy and
    ''' Equals. A change to either one alone makes two stamps unequal.
    ''' </summary>
    Private myCharacterSize As New CDefineItem
    Private myCharacterPoint As New CDefineItem
    Private myPosition As New CDefineItem
    ''' <summary>
    ''' This is the only nested object in the class and the one member that Copy does not assign
    ''' directly.
    ''' </summary>
    Private myPositionAdjust As New CPositionAdjust
    Private myColor As New CDefineItem
#End Region
#Region "プロパティ"
    Public Property Enable() As CDefineItem
      Get
        Return myEnable
      End Get
      Set(ByVal value As CDefineItem)
        myEnable = value
      End Set
    End Property
    Public Property Only1stPage() As CDefineItem
      Get
        Return myOnly1stPage
      End Get
      Set(ByVal value As CDefineItem)
        myOnly1stPage = value
      End Set
    End Property
    Public Property DateType() As CDefineItem
      Get
        Return myDateType
      End Get
      Set(ByVal value As CDefineItem)
        myDateType = value
      End Set
    End Property
    Public Property TimeType() As CDefineItem
      Get
        Return myTimeType
      End Get
      Set(ByVal value As CDefineItem)
        myTimeType = value
      End Set
    End Property
    Public Property CharacterSize() As CDefineItem
      Get
        Return myCharacterSize
      End Get
      Set(ByVal value As CDefineItem)
        myCharacterSize = value
      End Set
    End Property
    Public Property CharacterPoint() As CDefineItem
      Get
        Return myCharacterPoint
      End Get
      Set(ByVal value As CDefineItem)
        myCharacterPoint = value
      End Set
    End Property
    Public Property Position() As CDefineItem
      Get
        Return myPosition
      End Get
      Set(ByVal value As CDefineItem)
        myPosition = value
      End Set
    End Property
    Public Property PositionAdjust() As CPositionAdjust
      Get
        Return myPositionAdjust
      End Get
      Set(ByVal value As CPositionAdjust)
        myPositionAdjust = value
      End Set
    End Property
    Public Property Color() As CDefineItem
      Get
        Return myColor
      End Get
      Set(ByVal value As CDefineItem)
        myColor = value
      End Set
    End Property
#End Region
    ''' <summary>
    ''' Requires PositionAdjust to be non-Nothing, since the method calls PositionAdjust.Copy on it.
    ''' </summary>
    Public Function Copy() As CDateStamp
      Dim copyObj As New CDateStamp
      copyObj.Enable = Me.Enable
      copyObj.Only1stPage = Me.Only1stPage
      copyObj.DateType = Me.DateType
      copyObj.TimeType = Me.TimeType
      copyObj.CharacterSize = Me.CharacterSize
      copyObj.CharacterPoint = Me.CharacterPoint
      copyObj.Position = Me.Position
      copyObj.PositionAdjust = Me.PositionAdjust.Copy
      copyObj.Color = Me.Color
      Return copyObj
    End Function
    ''' <summary>
    ''' For two stamps that differ only in Color, all eight earlier checks pass and the final Color
    ''' check returns False.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CDateStamp) As Boolean
      ' 設定
      If Me.Enable.Equals(objInfo.Enable) = False Then Return False
      ' 1ページ目のみかどうか
      If Me.Only1stPage.Equals(objInfo.Only1stPage) = False Then Return False
      ' 日付形式
      If Me.DateType.Equals(objInfo.DateType) = False Then Return False
      ' 時間形式
      If Me.TimeType.Equals(objInfo.TimeType) = False Then Return False
      ' 文字サイズ
      If Me.CharacterSize.Equals(objInfo.CharacterSize) = False Then Return False
      ' 文字サイズ(ポイント)
      If Me.CharacterPoint.Equals(objInfo.CharacterPoint) = False Then Return False
      ' 位置
      If Me.Position.Equals(objInfo.Position) = False Then Return False
      ' 位置(微調整)
      If Me.PositionAdjust.Equals(objInfo.PositionAdjust) = False Then Return False
      ' 色
      If Me.Color.Equals(objInfo.Color) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
