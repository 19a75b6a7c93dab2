' Holds an enable item together with date and time format items. Copy passes the three values to a
' new instance, and Equals compares them in the same order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
  Public Class CDateTime
#Region "メンバ変数"
    Private myEnable As New CDefineItem
    Private myDateType As New CDefineItem
    Private myTimeType As New CDefineItem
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
    ''' Enable, DateType and TimeType are assigned directly to the new object, with no Copy call on
    ''' them.
    ''' </summary>
    Public Function Copy() As CDateTime
      Dim copyObj As New CDateTime
      copyObj.Enable = Me.Enable
      copyObj.DateType = Me.DateType
      copyObj.TimeType = Me.TimeType
      Return copyObj
    End Function
    ''' <summary>
    ''' Returns False at the first item that differs, starting with Enable. It raises an exception
    ''' if objInfo, or one of this instance's properties, is Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CDateTime) As Boolean
      ' 設定
      If Me.Enable.Equals(objInfo.Enable) = False Then Return False
      ' 日付形式
      If Me.DateType.Equals(objInfo.DateType) = False Then Return False
      ' 時間形式
      If Me.TimeType.Equals(objInfo.TimeType) = False Then Return False

      ' 一致している
      Return True
    End Function
  End Class
End Namespace
