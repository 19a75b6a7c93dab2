' Stores four CDefineItem values, Mh, Mr, Mmr and Jbig, and handles all four in the same order in
' Copy and Equals. CCapability relies on both methods for its Compression property.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CCompression
#Region "メンバ変数"
    Private myMh As New CDefineItem
    Private myMr As New CDefineItem
    Private myMmr As New CDefineItem
    Private myJbig As New CDefineItem
#End Region
#Region "プロパティ"
    Public Property Mh() As CDefineItem
      Get
        Return myMh
      End Get
      Set(ByVal value As CDefineItem)
        myMh = value
      End Set
    End Property
    Public Property Mr() As CDefineItem
      Get
        Return myMr
      End Get
      Set(ByVal value As CDefineItem)
        myMr = value
      End Set
    End Property
    Public Property Mmr() As CDefineItem
      Get
        Return myMmr
      End Get
      Set(ByVal value As CDefineItem)
        myMmr = value
      End Set
    End Property
    Public Property Jbig() As CDefineItem
      Get
        Return myJbig
      End Get
      Set(ByVal value As CDefineItem)
        myJbig = value
      End Set
    End Property
#End Region
    ''' <summary>
    ''' Builds a new CCompression, so a caller such as CCapability.Copy gets a separate object even
    ''' though the four items are assigned as they are.
    ''' </summary>
    Public Function Copy() As CCompression
      Dim copyObj As New CCompression
      copyObj.Mh = Me.Mh
      copyObj.Mr = Me.Mr
      copyObj.Mmr = Me.Mmr
      copyObj.Jbig = Me.Jbig
      Return copyObj
    End Function
    ''' <summary>
    ''' Returns True only when all four items compare equal, checked from Mh to Jbig. A Nothing
    ''' argument throws when Mh is read.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CCompression) As Boolean
      ' MH
      If Me.Mh.Equals(objInfo.Mh) = False Then Return False
      ' MR
      If Me.Mr.Equals(objInfo.Mr) = False Then Return False
      ' MMR
      If Me.Mmr.Equals(objInfo.Mmr) = False Then Return False
      ' JBIG
      If Me.Jbig.Equals(objInfo.Jbig) = False Then Return False
      ' 一致している
      Return True
    End Function
  End Class
End Namespace
