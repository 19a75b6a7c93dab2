' Holds the same date and time format pair as CDateTime but without the enable item. Copy and
' Equals handle only these two properties.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CDateTimeInf
#Region "メンバ変数"
    Private myDateType As New CDefineItem
    Private myTimeType As New CDefineItem
#End Region
#Region "プロパティ"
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
#End Region
    ''' <summary>
    ''' DateType and TimeType are assigned directly rather than copied.
    ''' </summary>
    Public Function Copy() As CDateTimeInf
      Dim copyObj As New CDateTimeInf
      copyObj.DateType = Me.DateType
      copyObj.TimeType = Me.TimeType
      Return copyObj
    End Function
    ''' <summary>
    ''' Returns True only when both the DateType and the TimeType comparisons pass, with DateType
    ''' checked first.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CDateTimeInf) As Boolean
      ' 日付形式
      If Me.DateType.Equals(objInfo.DateType) = False Then Return False
      ' 時間形式
      If Me.TimeType.Equals(objInfo.TimeType) = False Then Return False

      ' 一致している
      Return True
    End Function
  End Class
End Namespace
