' Gathers colour settings: five CDefineItem values for auto, mode, bi-colour, gloss and text
' level, plus nested mono-colour and base-colour objects. Copy assigns the five items as they are
' and duplicates the two nested objects through their own Copy methods. Equals checks all seven
' properties in declaration order. A property added to the class must be added to both methods, or
' copies and comparisons will leave it out.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CColorInfo
#Region "メンバ変数"
    Private myAutoInfo As New CDefineItem
    Private myMode As New CDefineItem
    Private myBiColor As New CDefineItem
    Private myGlossMode As New CDefineItem
    Private myTextLevel As New CDefineItem
    Private myMonoColor As New CMonoColor
    Private myBaseColor As New CBaseColor
#End Region
#Region "プロパティ"
    Public Property AutoInfo() As CDefineItem
      Get
        Return myAutoInfo
      End Get
      Set(ByVal value As CDefineItem)
        myAutoInfo = value
      End Set
    End Property
    Public Property Mode() As CDefineItem
      Get
        Return myMode
      End Get
      Set(ByVal value As CDefineItem)
        myMode = value
      End Set
    End Property
    Public Property BiColor() As CDefineItem
      Get
        Return myBiColor
      End Get
      Set(ByVal value As CDefineItem)
        myBiColor = value
      End Set
    End Property
    Public Property GlossMode() As CDefineItem
      Get
        Return myGlossMode
      End Get
      Set(ByVal value As CDefineItem)
        myGlossMode = value
      End Set
    End Property
    Public Property TextLevel() As CDefineItem
      Get
        Return myTextLevel
      End Get
      Set(ByVal value As CDefineItem)
        myTextLevel = value
      End Set
    End Property
    Public Property MonoColor() As CMonoColor
      Get
        Return myMonoColor
      End Get
      Set(ByVal value As CMonoColor)
        myMonoColor = value
      End Set
    End Property
    Public Property BaseColor() As CBaseColor
      Get
        Return myBaseColor
      End Get
      Set(ByVal value As CBaseColor)
        myBaseColor = value
      End Set
    End Property
#End Region
    ''' <summary>
    ''' Five properties are assigned directly. MonoColor and BaseColor get new objects from
    ''' CMonoColor.Copy and CBaseColor.Copy, so a Nothing in either property makes this method
    ''' throw.
    ''' </summary>
    Public Function Copy() As CColorInfo
      Dim copyObj As New CColorInfo
      copyObj.AutoInfo = Me.AutoInfo
      copyObj.Mode = Me.Mode
      copyObj.BiColor = Me.BiColor
      copyObj.GlossMode = Me.GlossMode
      copyObj.TextLevel = Me.TextLevel
      copyObj.MonoColor = Me.MonoColor.Copy
      copyObj.BaseColor = Me.BaseColor.Copy
      Return copyObj
    End Function
    ''' <summary>
    ''' Seven checks run in sequence and the first mismatch returns False. For example, when Mode
    ''' differs, neither BiColor nor the nested colour objects are examined.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CColorInfo) As Boolean
      ' サイレント自動
      If Me.AutoInfo.Equals(objInfo.AutoInfo) = False Then Return False
      ' カラーモード
      If Me.Mode.Equals(objInfo.Mode) = False Then Return False
      ' BICOLOR
      If Me.BiColor.Equals(objInfo.BiColor) = False Then Return False
      ' GlossMode
      If Me.GlossMode.Equals(objInfo.GlossMode) = False Then Return False
      ' 文字モード
      If Me.TextLevel.Equals(objInfo.TextLevel) = False Then Return False
      ' モノカラー設定
      If Me.MonoColor.Equals(objInfo.MonoColor) = False Then Return False
      ' 2色設定
      If Me.BaseColor.Equals(objInfo.BaseColor) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
