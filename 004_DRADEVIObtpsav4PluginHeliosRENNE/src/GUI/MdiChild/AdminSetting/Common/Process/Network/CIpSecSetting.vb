' Routes IPsec admin-setting requests to the child editors of one MfpIpSecSetting container. Each
' public method takes a generic Control and a CConst.TypeAdminSetting value, casts the control
' through GetControlType, and picks one child with a Select. The same seven enum cases therefore
' recur in every lookup, and a new setting needs a case in each Select. GetDisplayData and
' GetDisplayValue read from the chosen child, GetControl returns it, VisibleTargetPanel shows it,
' and GetDefaultData builds a default from the original device setting. InitControl prepares all
' seven children at once, and no state is kept between calls.
Imports System.Windows.Forms

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' IPSec関連設定
    ''' </summary>
    Public Class CIpSecSetting

#Region "ControlType"
        ''' <summary>
        ''' DirectCast raises InvalidCastException when objControl is any other control type rather
        ''' than an MfpIpSecSetting or a subclass of it. A Nothing argument passes through as
        ''' Nothing and fails only at the first member access in the caller.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting
            Return DirectCast(objControl, Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting)
        End Function
#End Region

        ''' <summary>
        ''' 表示データの取得
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

#Region "DECLARE"
            ' Returned only when enmType matches none of the seven IPsec cases, so a setting type
            ' that belongs to another screen yields an empty string rather than an exception.
            Dim strRet As String = ""
            ' The cast runs before the Select, so an unmatched enmType still throws if objControl
            ' is not an MfpIpSecSetting.
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
#End Region

            ' Each case returns the chosen child's GetValue. GetDisplayValue below calls GetText
            ' on the same children, so the two functions must list the same enum values to stay
            ' paired.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    Return objCtrl.ctlIpsecIke.GetValue()

                Case CConst.TypeAdminSetting.ctlIpsecSa
                    Return objCtrl.ctlIpsecSa.GetValue()

                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    Return objCtrl.ctlIpsecPfs.GetValue()

                Case CConst.TypeAdminSetting.ctlIpsecProtocolAssign
                    Return objCtrl.ctlIpsecProtocolAssign.GetValue()

                Case CConst.TypeAdminSetting.ctlIpsecPolicy
                    Return objCtrl.ctlIpsecPolicy.GetValue()

                ' The enable setting is backed by the child named ctlIpsecSetting, not by a child
                ' named after the enum value. Every method in this class uses this same pairing,
                ' so renaming either side means updating all of them.
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    Return objCtrl.ctlIpsecSetting.GetValue()

                Case CConst.TypeAdminSetting.ctlIpsecVerificationStrengthSetting
                    Return objCtrl.ctlIpsecVerificationStrengthSetting.GetValue()

            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' 表示値の取得
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

#Region "DECLARE"
            Dim strRet As String = ""
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
#End Region

            ' Mirrors GetDisplayData case for case, calling GetText instead of GetValue.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    Return objCtrl.ctlIpsecIke.GetText()

                Case CConst.TypeAdminSetting.ctlIpsecSa
                    Return objCtrl.ctlIpsecSa.GetText()

                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    Return objCtrl.ctlIpsecPfs.GetText()

                Case CConst.TypeAdminSetting.ctlIpsecProtocolAssign
                    Return objCtrl.ctlIpsecProtocolAssign.GetText()

                Case CConst.TypeAdminSetting.ctlIpsecPolicy
                    Return objCtrl.ctlIpsecPolicy.GetText()

                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    Return objCtrl.ctlIpsecSetting.GetText()

                Case CConst.TypeAdminSetting.ctlIpsecVerificationStrengthSetting
                    Return objCtrl.ctlIpsecVerificationStrengthSetting.GetText()

            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' コントロールの取得
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            ' Returns the child control itself so the caller can work on it directly. An enmType
            ' outside the seven cases falls through to Nothing, and a caller that uses the result
            ' without checking it would fail.
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    Return objCtrl.ctlIpsecIke
                Case CConst.TypeAdminSetting.ctlIpsecSa
                    Return objCtrl.ctlIpsecSa
                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    Return objCtrl.ctlIpsecPfs
                Case CConst.TypeAdminSetting.ctlIpsecProtocolAssign
                    Return objCtrl.ctlIpsecProtocolAssign
                Case CConst.TypeAdminSetting.ctlIpsecPolicy
                    Return objCtrl.ctlIpsecPolicy
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    Return objCtrl.ctlIpsecSetting
                Case CConst.TypeAdminSetting.ctlIpsecVerificationStrengthSetting
                    Return objCtrl.ctlIpsecVerificationStrengthSetting
            End Select
            Return Nothing
        End Function

        ''' <summary>
        ''' デフォルトデータの取得
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Control) As String
            ' Unlike the other methods, the cast happens only inside a matching case. An unmatched
            ' enmType therefore returns this empty string even when objControl is not an
            ' MfpIpSecSetting.
            Dim strRet As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    ' Each of the first six cases passes the original device's
                    ' NetworkSetting.TcpipGeneral to the child's CreateValueList, which produces
                    ' the default string. objOriginalDeviceAdminSetting and its NetworkSetting
                    ' must be non-null for these cases.
                    Return GetControlType(objControl).ctlIpsecIke.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral)

                Case CConst.TypeAdminSetting.ctlIpsecSa
                    Return GetControlType(objControl).ctlIpsecSa.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral)

                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    Return GetControlType(objControl).ctlIpsecPfs.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral)

                Case CConst.TypeAdminSetting.ctlIpsecProtocolAssign
                    Return GetControlType(objControl).ctlIpsecProtocolAssign.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral)

                Case CConst.TypeAdminSetting.ctlIpsecPolicy
                    Return GetControlType(objControl).ctlIpsecPolicy.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral)

                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    Return GetControlType(objControl).ctlIpsecSetting.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral)

                Case CConst.TypeAdminSetting.ctlIpsecVerificationStrengthSetting
                    ' This case passes the constant True instead of device data, so its default
                    ' does not read objOriginalDeviceAdminSetting at all.
                    Return GetControlType(objControl).ctlIpsecVerificationStrengthSetting.CreateValueList(True)
            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' 表示パネルの制御
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
#End Region

            ' Only ever sets Visible to True on the chosen child and hides nothing. Children shown
            ' by earlier calls stay visible, and an unmatched enmType changes nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecIke
                    objCtrl.ctlIpsecIke.Visible = True

                Case CConst.TypeAdminSetting.ctlIpsecSa
                    objCtrl.ctlIpsecSa.Visible = True

                Case CConst.TypeAdminSetting.ctlIpsecPfs
                    objCtrl.ctlIpsecPfs.Visible = True

                Case CConst.TypeAdminSetting.ctlIpsecProtocolAssign
                    objCtrl.ctlIpsecProtocolAssign.Visible = True

                Case CConst.TypeAdminSetting.ctlIpsecPolicy
                    objCtrl.ctlIpsecPolicy.Visible = True

                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    objCtrl.ctlIpsecSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlIpsecVerificationStrengthSetting
                    objCtrl.ctlIpsecVerificationStrengthSetting.Visible = True

            End Select
        End Sub

        ''' <summary>
        ''' CGUI -> Object
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
#End Region

            ' The container's own GUIToObject does all the copying from the children into the
            ' setting object. This wrapper adds only the cast.
            objCtrl.GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' コントロールの初期化
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                      ByVal objParameterInfo As CParameterInfo)

#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpSecSetting = GetControlType(objControl)
#End Region

            ' The first five children share the container's ToolTip1 and the same parameter info,
            ' and each is initialised with DoDispValueOnSpread.No.
            objCtrl.ctlIpsecIke.InitControl(objCtrl.ToolTip1, _
                                            objParameterInfo, _
                                            CConst.DoDispValueOnSpread.No)

            objCtrl.ctlIpsecSa.InitControl(objCtrl.ToolTip1, _
                                            objParameterInfo, _
                                            CConst.DoDispValueOnSpread.No)

            objCtrl.ctlIpsecPfs.InitControl(objCtrl.ToolTip1, _
                                            objParameterInfo, _
                                            CConst.DoDispValueOnSpread.No)

            objCtrl.ctlIpsecProtocolAssign.InitControl(objCtrl.ToolTip1, _
                                                       objParameterInfo, _
                                                       CConst.DoDispValueOnSpread.No)

            objCtrl.ctlIpsecPolicy.InitControl(objCtrl.ToolTip1, _
                                               objParameterInfo, _
                                               CConst.DoDispValueOnSpread.No)

            ' The enable child is set up differently. It also receives the parameter info's
            ' OnMessage and OffMessage texts and uses DoDispValueOnSpread.Yes.
            objCtrl.ctlIpsecSetting.InitControl(objParameterInfo.OnMessage, _
                                                objParameterInfo.OffMessage, _
                                                objCtrl.ToolTip1, _
                                                objParameterInfo, _
                                                CConst.DoDispValueOnSpread.Yes)
            ' The verification-strength child takes four leading arguments passed as Nothing, then
            ' the shared tooltip and parameter info, with DoDispValueOnSpread.Yes.
            objCtrl.ctlIpsecVerificationStrengthSetting.InitControl(Nothing, Nothing, Nothing, Nothing,
                                                                    objCtrl.ToolTip1,
                                                                    objParameterInfo,
                                                                    CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' Definesの取得
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Maps only ctlIpsecEnable to a validator definition under
            ' DefDeviceInfoDetail_TcpipGeneral.Ipsec. Every other value returns Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpsecEnable
                    Return Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.Enable
            End Select
            Return Nothing
        End Function
    End Class
End Namespace
