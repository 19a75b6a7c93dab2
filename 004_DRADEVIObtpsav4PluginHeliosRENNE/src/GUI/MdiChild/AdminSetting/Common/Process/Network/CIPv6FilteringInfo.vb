' Holds the shared helpers for an MfpIPv6FilteringInfo control. Each helper takes a control and,
' for most of them, a CConst.TypeAdminSetting value. All but GetDefaultData pass the control
' through GetControlType first. After that cast, no Select in this class matches any setting type.
' GetDefineItem and GetControl return Nothing, and GetDisplayData, GetDisplayValue and
' GetDefaultData return an empty string. InitControl, VisibleTargetPanel and GUIToObject change
' nothing. The member set and signatures match the SMTP receive helper class, so both can be
' called in the same way.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
Public Class CIPv6FilteringInfo

#Region "CONTROLの初期値設定のためのメソッドです"
    ''' <summary>
    ''' コントロール設定値を初期化します.
    ''' </summary>
    ''' <param name="objControl">MfpIPv6FilteringInfoコントロール <MfpIPv6FilteringInfo></param>
    ''' <param name="objParameterInfo">認証情報</param>
    ''' <remarks></remarks>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
        ' The result of the cast is never read, but the cast still runs, so a control of another
        ' type fails here.
        Dim ctlControlType As MfpIPv6FilteringInfo
        ctlControlType = GetControlType(objControl)

    End Sub

    ''' <summary>設定項目の定義情報を戻します.</summary>
    ''' <param name="enmType">設定項目</param>
    ''' <remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
        ' The Select has only Case Else, so every setting type gives Nothing.
        Select Case enmType
            Case Else
                Return Nothing
        End Select
    End Function
#End Region 'CONTROLの初期値設定のためのメソッドです

    ''' <summary>
    ''' コントロール種別を戻します.
    ''' </summary>
    ''' <param name="objControl">MfpIPv6FilteringInfoコントロール <MfpIPv6FilteringInfo></param>
    ''' <remarks></remarks>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpIPv6FilteringInfo

        ' CType passes Nothing through as Nothing and throws InvalidCastException for any control
        ' that is not an MfpIPv6FilteringInfo.
        Return CType(objControl, MfpIPv6FilteringInfo)

    End Function
#Region "表示内容をセットするためのメソッドです"

    ''' <summary>表示データをセットする</summary>
    ''' <param name="objControl">セットするコントロール</param>
    ''' <param name="enmType">設定項目</param>
    ''' <returns>表示データ</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData( _
        ByVal objControl As System.Windows.Forms.Control, _
        ByVal enmType As CConst.TypeAdminSetting) As String

        Dim ctlControlType As MfpIPv6FilteringInfo
        Dim strDisplayData As String = ""
        ' The only work done is the cast, which makes the type check the one effect of calling
        ' this method.
        ctlControlType = GetControlType(objControl)

        ' No Select follows, so every enmType returns the initial "" here.
        Return strDisplayData

    End Function

    ''' <summary>
    ''' 表示情報(RDLのValue情報)をセットする
    ''' </summary>
    ''' <param name="objControl">MfpIPv6FilteringInfoコントロール<MfpIPv6FilteringInfo></param>
    ''' <param name="enmType">表示項目</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayValue( _
        ByVal objControl As System.Windows.Forms.Control, _
        ByVal enmType As CConst.TypeAdminSetting) As String

        Dim ctlControlType As MfpIPv6FilteringInfo
        Dim strDisplayValue As String = ""
        ' This follows the same pattern as GetDisplayData: it casts the control and then returns
        ' "" whatever the setting type.
        ctlControlType = GetControlType(objControl)

        Return strDisplayValue

    End Function

#End Region
    Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
        Dim sctlControlType As MfpIPv6FilteringInfo

        sctlControlType = GetControlType(objControl)

        '項目の表示制御
        Select Case enmType
            Case Else
                ' Every setting type falls to Case Else, so callers always get Nothing back from
                ' this class.
                Return Nothing
        End Select

    End Function
#Region "機器設定用の設定オブジェクトの取得、設定メソッドです"

    ''' <summary>
    ''' "IPv6フィルタリング"の設定内容を戻します.
    ''' </summary>
    ''' <param name="objOriginalDeviceAdminSetting">機器設定オブジェクト</param>
    ''' <param name="enmType">設定項目</param>
    ''' <param name="objControl">コントロール</param>
    ''' <remarks></remarks>
    Public Shared Function GetDefaultData( _
        ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
        ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String

        ' This neither reads the device settings object nor casts objControl, so here a wrong
        ' control type causes no error.
        Return ""

    End Function

    ''' <summary>
    ''' "IPv6フィルタリング"のコントロールを表示します.
    ''' </summary>
    ''' <param name="objControl">MfpIPv6FilteringInfoコントロール <MfpIPv6FilteringInfo></param>
    ''' <remarks></remarks>
    Public Shared Sub VisibleTargetPanel( _
        ByVal objControl As Control, _
        ByVal enmType As CConst.TypeAdminSetting)

        Dim ctlControlType As MfpIPv6FilteringInfo

        ctlControlType = GetControlType(objControl)

        ' The Select has no cases, so no child control is made visible for any type.
        Select Case enmType
        End Select

    End Sub

    ''' <summary>
    ''' "IPv6フィルタリング"の設定内容をセットします.
    ''' </summary>
    ''' <param name="objControl">MfpIPv6FilteringInfoコントロール <MfpIPv6FilteringInfo></param>
    ''' <param name="objDeviceAdminSetting">機器設定情報</param>
    ''' <remarks></remarks>
    Public Shared Sub GUIToObject( _
        ByVal objControl As Control, _
        ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

    End Sub
#End Region '機器設定用の設定オブジェクトの取得、設定メソッドです


End Class
End Namespace
