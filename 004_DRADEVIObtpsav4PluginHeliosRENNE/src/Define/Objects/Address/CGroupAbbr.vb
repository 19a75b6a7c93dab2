' Holds one group destination: five parameter items (number, name, reading, send-group kind, model
' kind) and a list of destination numbers that make up the group. Fields begin as fresh instances,
' so a new group can be used without setup. Copy and Equals cover the same six members in the same
' order. The number list is the only member duplicated through its own Copy; the five items are
' passed over by assignment. Any new member must be added to both methods to take part in copying
' and comparison.
Namespace Define.Objects.Address
    ''' <summary>
    ''' グループ宛先１件を管理するクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CGroupAbbr

#Region " メンバ変数定義 "
        ''' <summary>グループ宛先種別</summary>
        ''' <remarks></remarks>
        Private myGroupAbbrNo As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>グループ宛先名称</summary>
        ''' <remarks></remarks>
        Private myName As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>グループ宛先(ふりがな)</summary>
        ''' <remarks></remarks>
        Private myFurigana As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>グループ宛先の転送先種別</summary>
        ''' <remarks></remarks>
        Private mySendGroup As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>機種情報種別</summary>
        ''' <remarks></remarks>
        Private myModel As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>宛先番号リスト</summary>
        ''' <remarks></remarks>
        Private myAbbrNoList As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.GroupAbbr.CAbbrNoList

#End Region

#Region " プロパティ定義 "

        ''' <summary>
        ''' グループ宛先種別
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property GroupAbbrNo() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myGroupAbbrNo
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myGroupAbbrNo = value
            End Set
        End Property

        ''' <summary>
        ''' グループ宛先名称
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Name() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myName
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myName = value
            End Set
        End Property

        ''' <summary>
        ''' グループ宛先(ふりがな)
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Furigana() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFurigana
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFurigana = value
            End Set
        End Property

        ''' <summary>
        ''' グループ宛先の転送先種別
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SendGroup() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySendGroup
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySendGroup = value
            End Set
        End Property

        ''' <summary>
        ''' 機種情報種別
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Model() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myModel
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myModel = value
            End Set
        End Property

        ''' <summary>
        ''' 宛先番号リスト
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AbbrNoList() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.GroupAbbr.CAbbrNoList
            Get
                Return Me.myAbbrNoList
            End Get
            Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.GroupAbbr.CAbbrNoList)
                ' Any value, including Nothing, is stored. Copy and Equals call methods on
                ' AbbrNoList and the other properties without a check, so Nothing here makes both
                ' of them throw.
                Me.myAbbrNoList = value
            End Set
        End Property

#End Region

#Region " メソッド定義 "

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <value></value>
        ''' <returns>自身のコピー</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CGroupAbbr
            ' The new group's fresh field instances are replaced one by one by the assignments
            ' below.
            Dim objAbbr As New CGroupAbbr
            objAbbr.GroupAbbrNo = Me.GroupAbbrNo
            objAbbr.Name = Me.Name
            objAbbr.Furigana = Me.Furigana
            objAbbr.SendGroup = Me.SendGroup
            objAbbr.Model = Me.Model
            ' Only AbbrNoList goes through Copy, and the new group stores the list that
            ' CAbbrNoList.Copy returns. The five items above are plain assignments with no Copy
            ' call.
            objAbbr.AbbrNoList = Me.AbbrNoList.Copy

            Return objAbbr
        End Function

        ''' <summary>
        ''' 内容比較
        ''' </summary>
        ''' <value></value>
        ''' <returns>内容が等しいならTrue,異なるならFalse</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CGroupAbbr) As Boolean

            ' objInfo must not be Nothing. Members are checked in declaration order, and the first
            ' mismatch returns False. For example, two groups with equal numbers but different
            ' names return False after two checks.
            If Me.GroupAbbrNo.Equals(objInfo.GroupAbbrNo) = False Then
                Return False
            End If
            If Me.Name.Equals(objInfo.Name) = False Then
                Return False
            End If
            If Me.Furigana.Equals(objInfo.Furigana) = False Then
                Return False
            End If
            If Me.SendGroup.Equals(objInfo.SendGroup) = False Then
                Return False
            End If
            If Me.Model.Equals(objInfo.Model) = False Then
                Return False
            End If
            ' CAbbrNoList.Equals decides whether two number lists match, including how order and
            ' length are treated.
            If Me.AbbrNoList.Equals(objInfo.AbbrNoList) = False Then
                Return False
            End If

            ' Reached only when all six members matched.
            Return True
        End Function

#End Region

    End Class
End Namespace
