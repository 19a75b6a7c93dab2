' Combines an IfaxCapability item with three nested objects for resolution, paper and compression.
' Copy duplicates the nested objects through their own Copy methods and assigns the CDefineItem
' directly. Equals hands each nested object to that object's own Equals in turn. The result
' therefore depends on those nested methods covering all of their own fields, as CCompression
' does.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CCapability
#Region "メンバ変数"
    Private myIfaxCapability As New CDefineItem
    Private myResolutionCapability As New CResolutionCapability
    Private myPaperCapability As New CPaperCapability
    Private myCompression As New CCompression
#End Region
#Region "プロパティ"
    Public Property IfaxCapability() As CDefineItem
      Get
        Return myIfaxCapability
      End Get
      Set(ByVal value As CDefineItem)
        myIfaxCapability = value
      End Set
    End Property
    Public Property ResolutionCapability() As CResolutionCapability
      Get
        Return myResolutionCapability
      End Get
      Set(ByVal value As CResolutionCapability)
        myResolutionCapability = value
      End Set
    End Property
    Public Property PaperCapability() As CPaperCapability
      Get
        Return myPaperCapability
      End Get
      Set(ByVal value As CPaperCapability)
        myPaperCapability = value
      End Set
    End Property
    Public Property Compression() As CCompression
      Get
        Return myCompression
      End Get
      Set(ByVal value As CCompression)
        myCompression = value
      End Set
    End Property
#End Region
    ''' <summary>
    ''' Only IfaxCapability is assigned as it is; the other three properties get new objects. For
    ''' example, setting copy.Compression.Mh leaves this instance's Compression.Mh unchanged,
    ''' because CCompression.Copy builds a separate CCompression.
    ''' </summary>
    Public Function Copy() As CCapability
      Dim copyObj As New CCapability
      copyObj.IfaxCapability = Me.IfaxCapability
      copyObj.ResolutionCapability = Me.ResolutionCapability.Copy
      copyObj.PaperCapability = Me.PaperCapability.Copy
      copyObj.Compression = Me.Compression.Copy
      Return copyObj
    End Function
    ''' <summary>
    ''' The order is IfaxCapability, then resolution, paper and compression, and the first mismatch
    ''' returns False. objInfo must not be Nothing, and a Nothing nested object on this instance
    ''' raises an exception here.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CCapability) As Boolean
      ' IfaxCapability
      If Me.IfaxCapability.Equals(objInfo.IfaxCapability) = False Then Return False
      ' 受信時解像度
      If Me.ResolutionCapability.Equals(objInfo.ResolutionCapability) = False Then Return False
      ' 受信時用紙サイズ
      If Me.PaperCapability.Equals(objInfo.PaperCapability) = False Then Return False
      ' Compression
      If Me.Compression.Equals(objInfo.Compression) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
