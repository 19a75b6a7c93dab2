' Lets other admin-setting code work with an SMB and Windows-network settings panel (an
' MfpSmbSetting control) using only a CConst.TypeAdminSetting value, without knowing the panel's
' fields. Every public routine except GetDefaultData first casts the incoming Control through
' GetControlType, then uses a Select Case to pick the child control for that item type.
' InitControl configures all children at once with their messages, item definitions or choice
' lists. GetDisplayData, GetDisplayValue, GetControl and VisibleTargetPanel then each read or act
' on one child at a time, and GUIToObject passes the whole panel to its own GUIToObject to fill a
' CDeviceAdminSetting. GetDefaultData reads the matching value straight from a
' CDeviceAdminSetting, so it needs no control at all. The class keeps no state of its own:
' everything lives in the control or settings object passed in.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Has only Shared members and no fields, so each call is independent and depends only on its
    ''' arguments. Adding a new SMB item means adding a matching Case to every Select Case below and
    ''' a call in InitControl. If one is missed, that item quietly gets an empty string, Nothing or
    ''' no action instead of an error.
    ''' </summary>
    Public Class CSmbSetting

#Region "気"
        ''' <summary>
        ''' Narrows the generic Control to MfpSmbSetting with CType, which throws
        ''' InvalidCastException for a control of any other type. Every caller therefore assumes it
        ''' was handed this exact panel. Passing Nothing gives Nothing back, and the first member
        ''' access on it then throws.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpSmbSetting
            Return CType(objControl, MfpSmbSetting)
        End Function
#End Region

#Region "国"

        ''' <summary>
        ''' コントロールの表示データ（Value）を取得する
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">表示項目種別</param>
        ''' <returns>表示データ(Value)</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Stays empty when enmType matches none of the cases below, so an item type from
            ' another panel returns "" rather than raising an error.
            Dim strResult As String = ""
            ' The cast comes before the Select Case, so a control of the wrong type fails even for
            ' an item type this panel does not handle.
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)

            ' Each case maps one item type to the child control of the same name and returns its
            ' underlying value via GetValue. GetDisplayValue below uses the same mapping but calls
            ' GetText, so the two routines can return different strings for the same item.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    strResult = objMfpSmbSetting.ctlPrintFunctionEnable.GetValue

                Case CConst.TypeAdminSetting.ctlNetBiosName
                    strResult = objMfpSmbSetting.ctlNetBiosName.GetValue

                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    strResult = objMfpSmbSetting.ctlPrintServiceName.GetValue

                Case CConst.TypeAdminSetting.ctlWorkGroup
                    ' Example: a call with CConst.TypeAdminSetting.ctlWorkGroup stops here and
                    ' returns ctlWorkGroup.GetValue. That result can be set beside GetDefaultData
                    ' for the same item, which reads the WorkGroup property of a settings object.
                    strResult = objMfpSmbSetting.ctlWorkGroup.GetValue

                Case CConst.TypeAdminSetting.ctlWinsEnable
                    strResult = objMfpSmbSetting.ctlWinsEnable.GetValue

                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    strResult = objMfpSmbSetting.ctlWinsAutoObtainSetting.GetValue

                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    ' Primary and secondary WINS addresses are separate child controls even though
                    ' GetDefineItem gives both the same item definition, so only the case chosen
                    ' here tells them apart.
                    strResult = objMfpSmbSetting.ctlPrimaryWinsServerIpAddress.GetValue

                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    strResult = objMfpSmbSetting.ctlSecondaryWinsServerIpAddress.GetValue

                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    strResult = objMfpSmbSetting.ctlSmbSendingEnable.GetValue

                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    strResult = objMfpSmbSetting.ctlNtlmUserAuth.GetValue

                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    strResult = objMfpSmbSetting.ctlNtlmSetting.GetValue

                Case CConst.TypeAdminSetting.ctlDfsSetting
                    strResult = objMfpSmbSetting.ctlDfsSetting.GetValue

                Case CConst.TypeAdminSetting.ctlDirectHosting
                    strResult = objMfpSmbSetting.ctlDirectHosting.GetValue

                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    strResult = objMfpSmbSetting.ctlWinsNodeTypeSetting.GetValue

                Case CConst.TypeAdminSetting.ctlDefaultDomainName
                    strResult = objMfpSmbSetting.ctlDefaultDomainName.GetValue

                Case CConst.TypeAdminSetting.ctlAuthInfoQuotation
                    strResult = objMfpSmbSetting.ctlAuthInfoQuotation.GetValue

                Case CConst.TypeAdminSetting.ctlAuthInfoRegister
                    strResult = objMfpSmbSetting.ctlAuthInfoRegister.GetValue

                Case CConst.TypeAdminSetting.ctlSmbServerEnable
                    strResult = objMfpSmbSetting.ctlSmbServerEnable.GetValue

                Case CConst.TypeAdminSetting.ctlSmbProtocol
                    strResult = objMfpSmbSetting.ctlSmbProtocol.GetValue

                Case CConst.TypeAdminSetting.ctlSmbFileSharing
                    strResult = objMfpSmbSetting.ctlSmbFileSharing.GetValue

                Case CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting
                    strResult = objMfpSmbSetting.ctlClientSmbMsgSigningSetting.GetValue

                Case CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting
                    strResult = objMfpSmbSetting.ctlServerSmbMsgSigningSetting.GetValue

                Case CConst.TypeAdminSetting.ctlSmbBrowsing
                    strResult = objMfpSmbSetting.ctlSmbBrowsing.GetValue

            End Select

            Return strResult

        End Function

        ''' <summary>
        ''' コントロールの表示データ（Text）を取得する
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">表示項目種別</param>
        ''' <returns>表示データ(Text)</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Same default as GetDisplayData: an unmatched item type returns an empty string,
            ' which a caller cannot tell apart from a control whose text is genuinely empty.
            Dim strResult As String = ""
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)

            ' Mirrors the case list of GetDisplayData one for one; only the GetText call differs.
            ' Keep the two lists in step when items are added or removed.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    strResult = objMfpSmbSetting.ctlPrintFunctionEnable.GetText

                Case CConst.TypeAdminSetting.ctlNetBiosName
                    strResult = objMfpSmbSetting.ctlNetBiosName.GetText

                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    strResult = objMfpSmbSetting.ctlPrintServiceName.GetText

                Case CConst.TypeAdminSetting.ctlWorkGroup
                    strResult = objMfpSmbSetting.ctlWorkGroup.GetText

                Case CConst.TypeAdminSetting.ctlWinsEnable
                    strResult = objMfpSmbSetting.ctlWinsEnable.GetText

                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    strResult = objMfpSmbSetting.ctlWinsAutoObtainSetting.GetText

                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    strResult = objMfpSmbSetting.ctlPrimaryWinsServerIpAddress.GetText

                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    strResult = objMfpSmbSetting.ctlSecondaryWinsServerIpAddress.GetText

                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    strResult = objMfpSmbSetting.ctlSmbSendingEnable.GetText

                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    strResult = objMfpSmbSetting.ctlNtlmUserAuth.GetText

                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    strResult = objMfpSmbSetting.ctlNtlmSetting.GetText

                Case CConst.TypeAdminSetting.ctlDfsSetting
                    strResult = objMfpSmbSetting.ctlDfsSetting.GetText

                Case CConst.TypeAdminSetting.ctlDirectHosting
                    strResult = objMfpSmbSetting.ctlDirectHosting.GetText

                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    strResult = objMfpSmbSetting.ctlWinsNodeTypeSetting.GetText

                Case CConst.TypeAdminSetting.ctlDefaultDomainName
                    strResult = objMfpSmbSetting.ctlDefaultDomainName.GetText

                Case CConst.TypeAdminSetting.ctlAuthInfoQuotation
                    strResult = objMfpSmbSetting.ctlAuthInfoQuotation.GetText

                Case CConst.TypeAdminSetting.ctlAuthInfoRegister
                    strResult = objMfpSmbSetting.ctlAuthInfoRegister.GetText

                Case CConst.TypeAdminSetting.ctlSmbServerEnable
                    strResult = objMfpSmbSetting.ctlSmbServerEnable.GetText

                Case CConst.TypeAdminSetting.ctlSmbProtocol
                    strResult = objMfpSmbSetting.ctlSmbProtocol.GetText

                Case CConst.TypeAdminSetting.ctlSmbFileSharing
                    strResult = objMfpSmbSetting.ctlSmbFileSharing.GetText

                Case CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting
                    strResult = objMfpSmbSetting.ctlClientSmbMsgSigningSetting.GetText

                Case CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting
                    strResult = objMfpSmbSetting.ctlServerSmbMsgSigningSetting.GetText

                Case CConst.TypeAdminSetting.ctlSmbBrowsing
                    strResult = objMfpSmbSetting.ctlSmbBrowsing.GetText

            End Select

            Return strResult

        End Function

        ''' <summary>
        ''' 指定されたコントロールオブジェクトを取得する
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">表示項目種別</param>
        ''' <returns>コントロールオブジェクト</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control

            ' The cast happens first, so a control of another type throws before Case Else can
            ' return Nothing.
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)

            ' Returns the child control itself, so a caller can reach any Control property of it
            ' that the other routines here do not expose. Each case returns at once, so nothing
            ' after the matching case runs.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    Return objMfpSmbSetting.ctlPrintFunctionEnable

                Case CConst.TypeAdminSetting.ctlNetBiosName
                    Return objMfpSmbSetting.ctlNetBiosName

                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    Return objMfpSmbSetting.ctlPrintServiceName

                Case CConst.TypeAdminSetting.ctlWorkGroup
                    Return objMfpSmbSetting.ctlWorkGroup

                Case CConst.TypeAdminSetting.ctlWinsEnable
                    Return objMfpSmbSetting.ctlWinsEnable

                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    Return objMfpSmbSetting.ctlWinsAutoObtainSetting

                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    Return objMfpSmbSetting.ctlPrimaryWinsServerIpAddress

                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    Return objMfpSmbSetting.ctlSecondaryWinsServerIpAddress

                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    Return objMfpSmbSetting.ctlSmbSendingEnable

                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    Return objMfpSmbSetting.ctlNtlmUserAuth

                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    Return objMfpSmbSetting.ctlNtlmSetting

                Case CConst.TypeAdminSetting.ctlDfsSetting
                    Return objMfpSmbSetting.ctlDfsSetting

                Case CConst.TypeAdminSetting.ctlDirectHosting
                    Return objMfpSmbSetting.ctlDirectHosting

                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    Return objMfpSmbSetting.ctlWinsNodeTypeSetting

                Case CConst.TypeAdminSetting.ctlDefaultDomainName
                    Return objMfpSmbSetting.ctlDefaultDomainName

                Case CConst.TypeAdminSetting.ctlAuthInfoQuotation
                    Return objMfpSmbSetting.ctlAuthInfoQuotation

                Case CConst.TypeAdminSetting.ctlAuthInfoRegister
                    Return objMfpSmbSetting.ctlAuthInfoRegister

                Case CConst.TypeAdminSetting.ctlSmbServerEnable
                    Return objMfpSmbSetting.ctlSmbServerEnable

                Case CConst.TypeAdminSetting.ctlSmbProtocol
                    Return objMfpSmbSetting.ctlSmbProtocol

                Case CConst.TypeAdminSetting.ctlSmbFileSharing
                    Return objMfpSmbSetting.ctlSmbFileSharing

                Case CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting
                    Return objMfpSmbSetting.ctlClientSmbMsgSigningSetting

                Case CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting
                    Return objMfpSmbSetting.ctlServerSmbMsgSigningSetting

                Case CConst.TypeAdminSetting.ctlSmbBrowsing
                    Return objMfpSmbSetting.ctlSmbBrowsing

                ' Unlike the two getter routines, an unmatched item type gives Nothing rather than
                ' an empty string, so callers must check the result for Nothing before using it.
                Case Else
                    Return Nothing

            End Select

        End Function

        ''' <summary>
        ''' デフォルト値を取得する
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">対外機を管理者管理情報</param>
        ''' <param name="enmType">表示項目種別</param>
        ''' <returns>表示データ</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData( _
            ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
            ByVal enmType As CConst.TypeAdminSetting) As String

            ' Reads from the passed CDeviceAdminSetting rather than from any panel, so the result
            ' depends only on that object. As with the getters, an item type not listed leaves the
            ' result as an empty string.
            Dim strResult As String = ""

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    ' Properties that are Boolean are turned into text with ToString, which gives
                    ' "True" or "False". For example, an enabled print function yields "True"
                    ' here.
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.PrintFunction.IsEnable.ToString

                Case CConst.TypeAdminSetting.ctlNetBiosName
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.Host

                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    ' Only the first entry of SmbPrinterList is read, so the panel's single print
                    ' service name corresponds to item 0. The list must hold at least one entry
                    ' for this case to return a value.
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.PrintFunction.SmbPrinterList.Item(0).Name

                Case CConst.TypeAdminSetting.ctlWorkGroup
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.WorkGroup

                Case CConst.TypeAdminSetting.ctlWinsEnable
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.IsEnable.ToString

                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.IsAutoObtainSetting.ToString

                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    ' The WINS server list is searched by the priority strings "Primary" and
                    ' "Secondary" rather than by position. Each address case therefore depends on
                    ' an entry with exactly that priority being present in WinsServerList.
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.WinsServerList.GetItemByPriority("Primary").IpAddress

                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.WinsServerList.GetItemByPriority("Secondary").IpAddress

                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsEnable.ToString

                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsNtlmUserAuthentication.ToString

                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.NtlmSetting

                Case CConst.TypeAdminSetting.ctlDfsSetting
                    ' Uses Convert.ToString rather than ToString. Convert.ToString returns an
                    ' empty string when given Nothing, where ToString called on a null reference
                    ' would throw. The same form is used for DirectHosting, SmbServerEnable,
                    ' SmbFileSharing and SmbBrowsing.
                    strResult = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsDfsSetting)

                Case CConst.TypeAdminSetting.ctlDirectHosting
                    ' Direct hosting is read from WindowsNetwork itself rather than from
                    ' ScanFunction or SmbServerSetting, so it sits outside the client and server
                    ' groups.
                    strResult = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.IsEnableDirectHosting)

                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    ' The node type, like the NTLM, protocol and signing settings, is assigned to
                    ' the String result without an explicit ToString or Convert call.
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.Wins.NodeType

                Case CConst.TypeAdminSetting.ctlDefaultDomainName
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.DefaultDomainName

                Case CConst.TypeAdminSetting.ctlAuthInfoQuotation
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsAuthInfoQuotation.ToString

                Case CConst.TypeAdminSetting.ctlAuthInfoRegister
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.IsAuthInfoRegister.ToString

                Case CConst.TypeAdminSetting.ctlSmbServerEnable
                    strResult = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.IsSmbServer)

                Case CConst.TypeAdminSetting.ctlSmbProtocol
                    ' The SMB server switch, protocol and server signing all come from
                    ' SmbServerSetting.ServerCommon, while file sharing comes from
                    ' SmbServerSetting.FileSharingSetting.
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.SmbProtocol

                Case CConst.TypeAdminSetting.ctlSmbFileSharing
                    strResult = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.FileSharingSetting.IsSmbFileSharing)

                Case CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.ScanFunction.SmbMsgSigningSetting

                Case CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting
                    ' Server-side message signing comes from SmbServerSetting.ServerCommon,
                    ' whereas the client-side signing just above comes from ScanFunction, so the
                    ' two signing items read different parts of the settings object.
                    strResult = objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.ServerCommon.SmbMsgSigningSetting

                Case CConst.TypeAdminSetting.ctlSmbBrowsing
                    ' SMB browsing, like direct hosting, is a property of WindowsNetwork itself.
                    strResult = Convert.ToString(objOriginalDeviceAdminSetting.NetworkSetting.WindowsNetwork.IsEnableSmbBrowsing)

            End Select

            Return strResult

        End Function

        ''' <summary>
        ''' VisibleプロパティをTrueにする
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">表示項目種別</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Only ever sets Visible to True; nothing in this class sets a child's Visible back to
            ' False.
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)

            ' An item type outside this list leaves every child unchanged and raises no error.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    ' Example: a call with ctlPrintFunctionEnable makes only the print-function
                    ' toggle visible. The other children keep whatever Visible value they already
                    ' had.
                    objMfpSmbSetting.ctlPrintFunctionEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlNetBiosName
                    objMfpSmbSetting.ctlNetBiosName.Visible = True

                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    objMfpSmbSetting.ctlPrintServiceName.Visible = True

                Case CConst.TypeAdminSetting.ctlWorkGroup
                    objMfpSmbSetting.ctlWorkGroup.Visible = True

                Case CConst.TypeAdminSetting.ctlWinsEnable
                    objMfpSmbSetting.ctlWinsEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    objMfpSmbSetting.ctlWinsAutoObtainSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    objMfpSmbSetting.ctlPrimaryWinsServerIpAddress.Visible = True

                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    objMfpSmbSetting.ctlSecondaryWinsServerIpAddress.Visible = True

                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    objMfpSmbSetting.ctlSmbSendingEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    objMfpSmbSetting.ctlNtlmUserAuth.Visible = True

                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    objMfpSmbSetting.ctlNtlmSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlDfsSetting
                    objMfpSmbSetting.ctlDfsSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlDirectHosting
                    objMfpSmbSetting.ctlDirectHosting.Visible = True

                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    objMfpSmbSetting.ctlWinsNodeTypeSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlDefaultDomainName
                    objMfpSmbSetting.ctlDefaultDomainName.Visible = True

                Case CConst.TypeAdminSetting.ctlAuthInfoQuotation
                    objMfpSmbSetting.ctlAuthInfoQuotation.Visible = True

                Case CConst.TypeAdminSetting.ctlAuthInfoRegister
                    objMfpSmbSetting.ctlAuthInfoRegister.Visible = True

                Case CConst.TypeAdminSetting.ctlSmbServerEnable
                    objMfpSmbSetting.ctlSmbServerEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlSmbProtocol
                    objMfpSmbSetting.ctlSmbProtocol.Visible = True

                Case CConst.TypeAdminSetting.ctlSmbFileSharing
                    objMfpSmbSetting.ctlSmbFileSharing.Visible = True

                Case CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting
                    objMfpSmbSetting.ctlClientSmbMsgSigningSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting
                    objMfpSmbSetting.ctlServerSmbMsgSigningSetting.Visible = True

                Case CConst.TypeAdminSetting.ctlSmbBrowsing
                    objMfpSmbSetting.ctlSmbBrowsing.Visible = True

            End Select

        End Sub

        ''' <summary>
        ''' GUI情報をオブジェクトに保持する
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="objDeviceAdminSetting">デバイス情報</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject( _
                ByVal objControl As Control, _
                ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            ' Cast as in every other routine, so a panel of another type throws before anything is
            ' written to objDeviceAdminSetting.
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)

            ' This class adds only the cast. The transfer of control values into the settings
            ' object is done by MfpSmbSetting.GUIToObject, which receives the same ByRef argument.
            Call objMfpSmbSetting.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' コントロールの初期化
        ''' </summary>
        ''' <param name="objControl">対象のコントロール</param>
        ''' <param name="objParameterInfo">メッセージマスタ情報</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Control, _
                ByVal objParameterInfo As CParameterInfo)

            ' Configures every child control in one pass, unlike the other routines, which each
            ' touch a single item. Every call shares the panel's ToolTip1 and
            ' CConst.DoDispValueOnSpread.Yes. The remaining arguments depend on whether the child
            ' is a toggle, a text input or a choice list.
            Dim objMfpSmbSetting As MfpSmbSetting = GetControlType(objControl)

            ' Toggle-style children take a pair of labels from objParameterInfo instead of an item
            ' definition. Most use OnMessage and OffMessage; DirectHosting, AuthInfoQuotation and
            ' AuthInfoRegister use their own pairs further down.
            objMfpSmbSetting.ctlPrintFunctionEnable.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' Text inputs take their item definition from GetDefineItem, an input mode, and
            ' CConst.IsReadOnly.No so they stay editable. The name-style fields (NetBIOS name,
            ' print service name, work group, default domain) use
            ' PsaInputText.ControlType.Yomigana.
            objMfpSmbSetting.ctlNetBiosName.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlNetBiosName), _
                PsaInputText.ControlType.Yomigana, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlPrintServiceName.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlPrintServiceName), _
                PsaInputText.ControlType.Yomigana, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlWorkGroup.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlWorkGroup), _
                PsaInputText.ControlType.Yomigana, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlWinsEnable.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlWinsAutoObtainSetting.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' Both WINS server address inputs use the IpAddress input mode and, through
            ' GetDefineItem, receive the same item definition.
            objMfpSmbSetting.ctlPrimaryWinsServerIpAddress.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress), _
                PsaInputText.ControlType.IpAddress, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlSecondaryWinsServerIpAddress.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress), _
                PsaInputText.ControlType.IpAddress, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlSmbSendingEnable.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlNtlmUserAuth.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' Choice controls take an item definition plus an option list built by a CAdmin
            ' routine. The WINS node type and both message-signing settings follow the same
            ' pattern.
            objMfpSmbSetting.ctlNtlmSetting.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlNtlmSetting), _
                CAdmin.GetNtlmSettingItemList, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlDfsSetting.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' Direct hosting is labelled with ManageOnMessage and ManageOffMessage rather than the
            ' plain on/off pair used by most other toggles.
            objMfpSmbSetting.ctlDirectHosting.InitControl( _
                objParameterInfo.ManageOnMessage, _
                objParameterInfo.ManageOffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlWinsNodeTypeSetting.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlWinsNodeTypeSetting), _
                CAdmin.GetWinsNodeTypeItemList, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlDefaultDomainName.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlDefaultDomainName), _
                PsaInputText.ControlType.Yomigana, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)

            ' The authentication-info toggles use their own wording: QuoteMessage and
            ' UnquoteMessage here, and CanRegistMessage and CanNotRegistMessage for the next one.
            objMfpSmbSetting.ctlAuthInfoQuotation.InitControl( _
                objParameterInfo.QuoteMessage, _
                objParameterInfo.UnquoteMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlAuthInfoRegister.InitControl( _
                objParameterInfo.CanRegistMessage, _
                objParameterInfo.CanNotRegistMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' The SMB server switch uses the plain on/off pair; the file-sharing and browsing
            ' toggles further down do the same.
            objMfpSmbSetting.ctlSmbServerEnable.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' The protocol choice is given Nothing in place of an item definition. GetDefineItem
            ' has no case for ctlSmbProtocol, so it would also return Nothing; only the option
            ' list from CAdmin.GetSmbProtocolItemList configures this control.
            objMfpSmbSetting.ctlSmbProtocol.InitControl( _
                Nothing, _
                CAdmin.GetSmbProtocolItemList, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlSmbFileSharing.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            objMfpSmbSetting.ctlClientSmbMsgSigningSetting.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting), _
                CAdmin.GetClientSmbMsgSigningSettingItemList, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' Server signing gets its options from a separate CAdmin list from client signing, so
            ' the two choice controls can offer different sets of values.
            objMfpSmbSetting.ctlServerSmbMsgSigningSetting.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting), _
                CAdmin.GetServerSmbMsgSigningSettingItemList, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

            ' SMB browsing is the last child set up. A new child added to the panel needs its own
            ' InitControl call in this routine, or it stays unconfigured.
            objMfpSmbSetting.ctlSmbBrowsing.InitControl( _
                objParameterInfo.OnMessage, _
                objParameterInfo.OffMessage, _
                objMfpSmbSetting.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)

        End Sub

        ''' <summary>
        ''' 項目ID毎に項目定義Entity(CDefineItem)を取得する
        ''' </summary>
        ''' <param name="enmType">項目ID</param>
        ''' <returns>項目定義Entity</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            ' Maps an item type to its entry in DefDeviceInfoDetail_WindowsNetwork; InitControl
            ' uses this for the text and choice controls. Server signing is listed before client
            ' signing here, but order does not matter because each case matches exactly one value.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlPrintFunctionEnable
                    Return DefDeviceInfoDetail_WindowsNetwork.PrintFunction.Enable
                Case CConst.TypeAdminSetting.ctlNetBiosName
                    Return DefDeviceInfoDetail_WindowsNetwork.Host
                Case CConst.TypeAdminSetting.ctlPrintServiceName
                    Return DefDeviceInfoDetail_WindowsNetwork.PrintFunction.SmbPrinterList.SmbPrinter.Name
                Case CConst.TypeAdminSetting.ctlWorkGroup
                    Return DefDeviceInfoDetail_WindowsNetwork.WorkGroup
                Case CConst.TypeAdminSetting.ctlWinsEnable
                    Return DefDeviceInfoDetail_WindowsNetwork.Wins.Enable
                Case CConst.TypeAdminSetting.ctlWinsAutoObtainSetting
                    Return DefDeviceInfoDetail_WindowsNetwork.Wins.AutoObtainSetting
                Case CConst.TypeAdminSetting.ctlPrimaryWinsServerIpAddress
                    ' Primary and secondary WINS addresses both resolve to the single
                    ' ServerList.Server.IpAddress definition, so both inputs follow whatever that
                    ' one definition specifies.
                    Return DefDeviceInfoDetail_WindowsNetwork.Wins.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlSecondaryWinsServerIpAddress
                    Return DefDeviceInfoDetail_WindowsNetwork.Wins.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlSmbSendingEnable
                    Return DefDeviceInfoDetail_WindowsNetwork.ScanFunction.Enable
                Case CConst.TypeAdminSetting.ctlNtlmUserAuth
                    Return DefDeviceInfoDetail_WindowsNetwork.ScanFunction.NtlmUserAuthentication
                Case CConst.TypeAdminSetting.ctlNtlmSetting
                    Return DefDeviceInfoDetail_WindowsNetwork.ScanFunction.NtlmSetting
                Case CConst.TypeAdminSetting.ctlDfsSetting
                    Return DefDeviceInfoDetail_WindowsNetwork.ScanFunction.DfsSetting
                Case CConst.TypeAdminSetting.ctlDirectHosting
                    Return DefDeviceInfoDetail_WindowsNetwork.DirectHosting
                Case CConst.TypeAdminSetting.ctlWinsNodeTypeSetting
                    Return DefDeviceInfoDetail_WindowsNetwork.Wins.NodeType
                Case CConst.TypeAdminSetting.ctlDefaultDomainName
                    Return DefDeviceInfoDetail_WindowsNetwork.ScanFunction.DefaultDomainName
                Case CConst.TypeAdminSetting.ctlAuthInfoQuotation
                    Return DefDeviceInfoDetail_WindowsNetwork.ScanFunction.AuthInfoQuotation
                Case CConst.TypeAdminSetting.ctlAuthInfoRegister
                    Return DefDeviceInfoDetail_WindowsNetwork.ScanFunction.AuthInfoRegister
                Case CConst.TypeAdminSetting.ctlServerSmbMsgSigningSetting
                    Return DefDeviceInfoDetail_WindowsNetwork.SmbServerCommon.SmbMsgSigningSetting
                Case CConst.TypeAdminSetting.ctlClientSmbMsgSigningSetting
                    Return DefDeviceInfoDetail_WindowsNetwork.ScanFunction.SmbMsgSigningSetting
                Case CConst.TypeAdminSetting.ctlSmbBrowsing
                    Return DefDeviceInfoDetail_WindowsNetwork.SmbBrowsing
                ' ctlSmbServerEnable, ctlSmbProtocol and ctlSmbFileSharing have no case above and
                ' land here, as does any item type from another panel, so each of them gets
                ' Nothing.
                Case Else
                    Return Nothing
            End Select
        End Function
#End Region

    End Class
End Namespace
