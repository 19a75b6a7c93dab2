' Maps each mail-sending (SMTP) admin setting key of CConst.TypeAdminSetting onto the matching
' child control of the MfpEmailSmtpSetting form. Callers that hold only a generic Control and an
' enum value can use it to read, show, locate, default and initialise that setting. Most public
' methods first cast the passed control through GetControlType and then dispatch with a Select
' Case over the same fifteen setting keys; any other key falls through to an empty string, Nothing
' or no action. GetDefaultData reads a CDeviceAdminSetting instead of the controls, and for
' composite settings passes the raw fields to the owning control's CreateValueList. InitControl
' sets up every control once, pulling validation definitions through the private GetDefineItem
' lookup.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
''' <summary>
''' Holds only Shared members and no fields, so it keeps no state between calls; everything it works
''' on comes in as parameters on each call.
''' </summary>
Public Class CEmailSmtpSetting

    ''' <summary>
    ''' Central cast used by every method that touches the form's children. DirectCast does no
    ''' conversion: a control of any other type raises InvalidCastException, and Nothing passes
    ''' through as Nothing, so the first member access after it raises NullReferenceException.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As GUI.MdiChild.AdminSetting.Network.MfpEmailSmtpSetting
        Return DirectCast(objControl, GUI.MdiChild.AdminSetting.Network.MfpEmailSmtpSetting)
    End Function

#Region "Display IValue data"

    ''' <summary>
    ''' Returns the setting's value as the selected control reports it through GetValue, as opposed
    ''' to GetDisplayValue, which uses GetText. Example: enmType = ctlMailSendPortNo returns
    ''' ctlMailSendPortNo.GetValue.
    ''' </summary>
    Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Stays empty when enmType is not one of the fifteen keys below, so a key such as
        ' ctlMailSendCN, which only GetDefineItem knows, yields "" rather than an error.
        Dim strDetail As String = ""
        Dim objControlType As GUI.MdiChild.AdminSetting.Network.MfpEmailSmtpSetting
        ' The cast happens before the Select, so a wrong control type fails even when enmType
        ' would match no case.
        objControlType = GetControlType(objControl)
        ' The case list must stay in step with GetDisplayValue, GetControl, GetDefaultData and
        ' VisibleTargetPanel. A key added to one but not the others gives "" or Nothing in the
        ' methods that lack it.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMailSendEnable
                strDetail = objControlType.ctlMailSendEnable.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendScanSending
                strDetail = objControlType.ctlMailSendScanSending.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                strDetail = objControlType.ctlMailSendStatusNotify.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                strDetail = objControlType.ctlMailSendTotalCounterNotify.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                strDetail = objControlType.ctlMailSendServerAddress.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendPortNo
                strDetail = objControlType.ctlMailSendPortNo.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                ' Composite controls (encryption, certificate checks, auth methods, server limit,
                ' auth setting, binary division) still return a single string here; any packing of
                ' their parts is done inside the control's own GetValue.
                strDetail = objControlType.ctlMailSendUserEncryption.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                strDetail = objControlType.ctlMailSendCheckCertificate.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                strDetail = objControlType.ctlMailSendAdminAuthSystemSetting.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                strDetail = objControlType.ctlMailSendTimeOut.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                strDetail = objControlType.ctlMailSendServerLimit.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendFrom
                strDetail = objControlType.ctlMailSendFrom.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                strDetail = objControlType.ctlMailSendAuthSetting.GetValue
            Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                strDetail = objControlType.ctlSMTPServerLoadReductionSetting.GetValue
            Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                strDetail = objControlType.ctlMailSendBinaryDivision.GetValue
        End Select
        ' With no Case Else, an unmatched key returns the initial "" and does not throw.
        Return strDetail
    End Function


#End Region

#Region "Display data on spread"

    ''' <summary>
    ''' Same dispatch as GetDisplayData but reads GetText from each control, which is what the
    ''' "Display data on spread" region uses for the spread cell. Example: enmType =
    ''' ctlMailSendTimeOut returns ctlMailSendTimeOut.GetText.
    ''' </summary>
    Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strDetail As String = ""
        Dim objControlType As GUI.MdiChild.AdminSetting.Network.MfpEmailSmtpSetting
        objControlType = GetControlType(objControl)

        ' Covers exactly the fifteen keys handled by GetDisplayData, in the same order; keep both
        ' lists aligned when adding a setting.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMailSendEnable
                strDetail = objControlType.ctlMailSendEnable.GetText
            Case CConst.TypeAdminSetting.ctlMailSendScanSending
                strDetail = objControlType.ctlMailSendScanSending.GetText
            Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                strDetail = objControlType.ctlMailSendStatusNotify.GetText
            Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                strDetail = objControlType.ctlMailSendTotalCounterNotify.GetText
            Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                strDetail = objControlType.ctlMailSendServerAddress.GetText
            Case CConst.TypeAdminSetting.ctlMailSendPortNo
                strDetail = objControlType.ctlMailSendPortNo.GetText
            Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                strDetail = objControlType.ctlMailSendUserEncryption.GetText
            Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                strDetail = objControlType.ctlMailSendCheckCertificate.GetText
            Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                strDetail = objControlType.ctlMailSendAdminAuthSystemSetting.GetText
            Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                strDetail = objControlType.ctlMailSendTimeOut.GetText
            Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                strDetail = objControlType.ctlMailSendServerLimit.GetText
            Case CConst.TypeAdminSetting.ctlMailSendFrom
                strDetail = objControlType.ctlMailSendFrom.GetText
            Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                strDetail = objControlType.ctlMailSendAuthSetting.GetText
            Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                strDetail = objControlType.ctlSMTPServerLoadReductionSetting.GetText
            Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                strDetail = objControlType.ctlMailSendBinaryDivision.GetText
        End Select

        ' An unmatched key gives "", the same as GetDisplayData.
        Return strDetail

    End Function

#End Region

#Region "GetControl"

    ''' <summary>
    ''' Returns the child control itself for a setting key, so callers can work on it directly; the
    ''' result is typed as the base Control and must be cast back by the caller if specific members
    ''' are needed.
    ''' </summary>
    Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
        Dim objControlType As GUI.MdiChild.AdminSetting.Network.MfpEmailSmtpSetting
        objControlType = GetControlType(objControl)

        ' Each Case returns at once, so no later case or the trailing Return is reached for a
        ' matching key.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMailSendEnable : Return objControlType.ctlMailSendEnable
            Case CConst.TypeAdminSetting.ctlMailSendScanSending : Return objControlType.ctlMailSendScanSending
            Case CConst.TypeAdminSetting.ctlMailSendStatusNotify : Return objControlType.ctlMailSendStatusNotify
            Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify : Return objControlType.ctlMailSendTotalCounterNotify
            Case CConst.TypeAdminSetting.ctlMailSendServerAddress : Return objControlType.ctlMailSendServerAddress
            Case CConst.TypeAdminSetting.ctlMailSendPortNo : Return objControlType.ctlMailSendPortNo
            Case CConst.TypeAdminSetting.ctlMailSendUserEncryption : Return objControlType.ctlMailSendUserEncryption
            Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate : Return objControlType.ctlMailSendCheckCertificate
            Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting : Return objControlType.ctlMailSendAdminAuthSystemSetting
            Case CConst.TypeAdminSetting.ctlMailSendTimeOut : Return objControlType.ctlMailSendTimeOut
            Case CConst.TypeAdminSetting.ctlMailSendServerLimit : Return objControlType.ctlMailSendServerLimit
            Case CConst.TypeAdminSetting.ctlMailSendFrom : Return objControlType.ctlMailSendFrom
            Case CConst.TypeAdminSetting.ctlMailSendAuthSetting : Return objControlType.ctlMailSendAuthSetting
            Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting : Return objControlType.ctlSMTPServerLoadReductionSetting
            Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision : Return objControlType.ctlMailSendBinaryDivision
        End Select
        ' Reached only for keys outside the fifteen above, including the certificate sub-items and
        ' ctlMailSendSslTslPortNo that GetDefineItem handles; callers must check for Nothing.
        Return Nothing
    End Function

#End Region

#Region "Get Default data"

    ''' <summary>
    ''' Builds the comparison string for a setting from the device's stored CDeviceAdminSetting, not
    ''' from the form. objControl is used only for the composite cases that call CreateValueList, so
    ''' it may be Nothing for simple cases such as ctlMailSendServerAddress.
    ''' objOriginalDeviceAdminSetting must be set and have NetworkSetting.MailSend filled for every
    ''' key handled below.
    ''' </summary>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                          ByVal enmType As CConst.TypeAdminSetting, _
                                          ByVal objControl As System.Windows.Forms.Control) As String
        ' Stays "" for any key without a case, matching the other dispatch methods.
        Dim strDetail As String = ""

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMailSendEnable
                ' Flag settings are rendered through ToString of the stored property. For
                ' GetDisplayData and this result to compare equal, the on/off controls' GetValue
                ' must produce the same text form.
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.IsEnable.ToString

            Case CConst.TypeAdminSetting.ctlMailSendScanSending
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.IsScanSending.ToString

            Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.IsStatusNotify.ToString
            Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.IsTotalCounterNotify.ToString
            Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                ' Simple text settings are copied straight from MailSend without going through a
                ' control.
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.ServerAddress
            Case CConst.TypeAdminSetting.ctlMailSendPortNo
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.PortNo
            Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                ' The encryption control formats three stored fields (enable flag, encryption
                ' setting, SSL/TLS port) into one value through CreateValueList, so the format
                ' matches whatever that control's GetValue returns. This call casts objControl, so
                ' it must be the email form here.
                strDetail = GetControlType(objControl).ctlMailSendUserEncryption.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.EnableEncryption, _
                                                                                                 objOriginalDeviceAdminSetting.NetworkSetting.MailSend.EncryptionSetting, _
                                                                                                 objOriginalDeviceAdminSetting.NetworkSetting.MailSend.SslTslPortNo)

            Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                ' Five certificate-verification flags are combined in a fixed order: expiration
                ' date, CN, key directions, chain, lapse confirmation. The order must match the
                ' parameter order of the control's CreateValueList.
                strDetail = GetControlType(objControl).ctlMailSendCheckCertificate.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsExpirationDate, _
                                                                                                  objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsCN, _
                                                                                                  objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsKeyDirections, _
                                                                                                  objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsChain, _
                                                                                                  objOriginalDeviceAdminSetting.NetworkSetting.MailSend.VerificationStrength.IsLapseConfirmation)

            Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                ' Six SMTP auth-method flags from AuthSystemSetting are passed in the order
                ' Kerberos, NTLM v1, DIGEST-MD5, CRAM-MD5, LOGIN, PLAIN; reordering them would
                ' shift which flag lands in which slot.
                strDetail = GetControlType(objControl).ctlMailSendAdminAuthSystemSetting.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsKerberos, _
                                                                                                         objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsNtlm_v1, _
                                                                                                         objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsDigest_Md5, _
                                                                                                         objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsCram_Md5, _
                                                                                                         objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsLogin, _
                                                                                                         objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.AuthSystemSetting.IsPlain)

            Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.TimeOut
            Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                ' The server-limit setting joins the enable flag and the limit size into one
                ' value, so a change to either field changes the default string.
                strDetail = GetControlType(objControl).ctlMailSendServerLimit.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.ServerLimit.IsEnable, _
                                                                                              objOriginalDeviceAdminSetting.NetworkSetting.MailSend.ServerLimit.LimitSize)
            Case CConst.TypeAdminSetting.ctlMailSendFrom
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.From
            Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                ' Nine authentication fields, including type, user-authentication use,
                ' POP-before-SMTP setting, MAIL FROM type and address, user, password flag,
                ' password and realm, are passed positionally. Every argument must keep its
                ' position to match CreateValueList.
                strDetail = GetControlType(objControl).ctlMailSendAuthSetting.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.Type, _
                                                                                           objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.UseUserAuthentication, _
                                                                                           objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.PopBeforeSmtpSetting, _
                                                                                           objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.MailFromSetting.Type, _
                                                                                           objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.MailFromSetting.MailFromAddress, _
                                                                                           objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.User, _
                                                                                           objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.IsPasswordEnable, _
                                                                                           objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.Password, _
                                                                                           objOriginalDeviceAdminSetting.NetworkSetting.MailSend.Authentication.SmtpAuthSetting.Realm)
            Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                ' Read directly from MailSend with no control formatting, like the other simple
                ' cases.
                strDetail = objOriginalDeviceAdminSetting.NetworkSetting.MailSend.SMTPServerLoadReductionSetting

            Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                ' Only DispDivisionSize is passed; other BinaryDivision fields do not affect the
                ' default string.
                strDetail = GetControlType(objControl).ctlMailSendBinaryDivision.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DispDivisionSize)


        End Select
        ' An unmatched key returns "" rather than Nothing.
        Return strDetail
    End Function

#End Region

#Region "Visible TargetPanel"

    ''' <summary>
    ''' Makes the one control for the given key visible. It never hides any control, so whatever
    ''' hides the others before a switch to a new key lies outside this method.
    ''' </summary>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objControlType As GUI.MdiChild.AdminSetting.Network.MfpEmailSmtpSetting
        objControlType = GetControlType(objControl)

        ' An unmatched key leaves every control's visibility unchanged; no exception is raised.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMailSendEnable
                objControlType.ctlMailSendEnable.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendScanSending
                objControlType.ctlMailSendScanSending.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                objControlType.ctlMailSendStatusNotify.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                objControlType.ctlMailSendTotalCounterNotify.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                objControlType.ctlMailSendServerAddress.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendPortNo
                objControlType.ctlMailSendPortNo.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                objControlType.ctlMailSendUserEncryption.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                objControlType.ctlMailSendCheckCertificate.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendAdminAuthSystemSetting
                objControlType.ctlMailSendAdminAuthSystemSetting.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                objControlType.ctlMailSendTimeOut.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                objControlType.ctlMailSendServerLimit.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendFrom
                objControlType.ctlMailSendFrom.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                objControlType.ctlMailSendAuthSetting.Visible = True

            Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting
                objControlType.ctlSMTPServerLoadReductionSetting.Visible = True

            Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                objControlType.ctlMailSendBinaryDivision.Visible = True

        End Select

    End Sub

#End Region

#Region "Put data from GUI to Objects"

    ''' <summary>
    ''' Writing back is done entirely by the form's own GUIToObject; this wrapper only casts.
    ''' objDeviceAdminSetting is passed ByRef on to that method.
    ''' </summary>
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        ' Unlike the dispatch methods there is no per-key filter here, so all settings the form
        ' knows are written in one call.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub
    
#End Region

#Region "InitControl"

    ''' <summary>
    ''' Sets up every child control once with its definition, input type, item lists and shared
    ''' ToolTip1. objParameterInfo supplies messages and is passed to each control. objDevice is
    ''' read only for the SMTP load-reduction list and must have
    ''' DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd filled.
    ''' </summary>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)
        Dim objControlType As GUI.MdiChild.AdminSetting.Network.MfpEmailSmtpSetting
        objControlType = GetControlType(objControl)


        ' The four on/off controls receive the On and Off message texts from objParameterInfo
        ' instead of a CDefineItem, so GetDefineItem is not consulted for them here.
        objControlType.ctlMailSendEnable.InitControl(objParameterInfo.OnMessage, _
                                                     objParameterInfo.OffMessage, _
                                                     objControlType.ToolTip1, _
                                                     objParameterInfo, _
                                                     CConst.DoDispValueOnSpread.Yes)

        objControlType.ctlMailSendScanSending.InitControl(objParameterInfo.OnMessage, _
                                                          objParameterInfo.OffMessage, _
                                                          objControlType.ToolTip1, _
                                                          objParameterInfo, _
                                                          CConst.DoDispValueOnSpread.Yes)

        objControlType.ctlMailSendStatusNotify.InitControl(objParameterInfo.OnMessage, _
                                                           objParameterInfo.OffMessage, _
                                                           objControlType.ToolTip1, _
                                                           objParameterInfo, _
                                                           CConst.DoDispValueOnSpread.Yes)

        objControlType.ctlMailSendTotalCounterNotify.InitControl(objParameterInfo.OnMessage, _
                                                                 objParameterInfo.OffMessage, _
                                                                 objControlType.ToolTip1, _
                                                                 objParameterInfo, _
                                                                 CConst.DoDispValueOnSpread.Yes)

        ' Text inputs take their CDefineItem from GetDefineItem plus an input ControlType. The
        ' server address and the From address both use AlphabetAndNumeric.
        objControlType.ctlMailSendServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendServerAddress), _
                                                            GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                                            objControlType.ToolTip1, _
                                                            objParameterInfo, _
                                                            CConst.IsReadOnly.No, _
                                                            CConst.DoDispValueOnSpread.Yes)

        ' The port number uses the PortNumber input type against the PortNo definition.
        objControlType.ctlMailSendPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendPortNo), _
                                                     GUI.UserComponent.PsaInputText.ControlType.PortNumber, _
                                                     objControlType.ToolTip1, _
                                                     objParameterInfo, _
                                                     CConst.IsReadOnly.No, _
                                                     CConst.DoDispValueOnSpread.Yes)

        ' The encryption control is given the SSL/TLS port definition (ctlMailSendSslTslPortNo),
        ' not the EncryptionSetting item that GetDefineItem returns for ctlMailSendUserEncryption.
        ' Its text box uses PortNumber input, with the encryption choices from
        ' GetEmailEncryptionItemList and two column captions from CResource.
        objControlType.ctlMailSendUserEncryption.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendSslTslPortNo), _
                                                             GUI.UserComponent.PsaInputText.ControlType.PortNumber, _
                                                             Utility.CAdmin.GetEmailEncryptionItemList, _
                                                             objControlType.ToolTip1, _
                                                             objParameterInfo, _
                                                             objParameterInfo.ManageOnMessage, _
                                                             objParameterInfo.ManageOffMessage, _
                                                             CResource.GetResource("ColumnName_MailEncryptString", "", ""), _
                                                             CResource.GetResource("ColumnName_MailSendSslTslPortNo", "", ""), _
                                                             CConst.DoControlEnable.Yes, _
                                                             CConst.IsReadOnly.No, _
                                                             CConst.DoDispValueOnSpread.Yes)


        ' Each of the five certificate checks gets its own definition, using the sub-item keys
        ' that only GetDefineItem handles. The order matches the order GetDefaultData uses for
        ' CreateValueList.
        objControlType.ctlMailSendCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendExpirationDate), _
                                                               GetDefineItem(CConst.TypeAdminSetting.ctlMailSendCN), _
                                                               GetDefineItem(CConst.TypeAdminSetting.ctlMailSendKeyDirections), _
                                                               GetDefineItem(CConst.TypeAdminSetting.ctlMailSendChain), _
                                                               GetDefineItem(CConst.TypeAdminSetting.ctlMailSendLapseConfirmation), _
                                                               objControlType.ToolTip1, _
                                                               objParameterInfo, _
                                                               CConst.DoDispValueOnSpread.Yes)


        ' Only parameter info and the tooltip are passed here; the auth-method control receives no
        ' CDefineItem from this class.
        objControlType.ctlMailSendAdminAuthSystemSetting.InitControl(objParameterInfo, _
                                                                    objControlType.ToolTip1)

        ' The timeout uses a fixed item list from GetMailSendTimeOutItemList with the TimeOut
        ' definition.
        objControlType.ctlMailSendTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendTimeOut), _
                                                      Utility.CAdmin.GetMailSendTimeOutItemList(), _
                                                      objControlType.ToolTip1, _
                                                      objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)

        ' The server limit gets the LimitSize definition with ValueArea input, the manage On/Off
        ' messages and a column caption from CResource.
        objControlType.ctlMailSendServerLimit.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendServerLimit), _
                                                          GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                                          objControlType.ToolTip1, _
                                                          objParameterInfo, _
                                                          objParameterInfo.ManageOnMessage, _
                                                          objParameterInfo.ManageOffMessage, _
                                                          CResource.GetResource("ColumnName_MailSendLimit", "", ""), _
                                                          CConst.DoControlEnable.Yes, _
                                                          CConst.IsReadOnly.No, _
                                                          CConst.DoDispValueOnSpread.Yes)

        objControlType.ctlMailSendFrom.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendFrom), _
                                                   GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                                   objControlType.ToolTip1, _
                                                   objParameterInfo, _
                                                   CConst.IsReadOnly.No, _
                                                   CConst.DoDispValueOnSpread.Yes)

        ' The auth setting takes the Authentication definition object directly from Validater,
        ' because GetDefineItem has no case for ctlMailSendAuthSetting and would return Nothing.
        ' Three item lists feed the auth type, user-authentication and MAIL FROM type choices.
        objControlType.ctlMailSendAuthSetting.InitControl(Validater.DefDeviceInfoDetail_MailSend.Authentication, _
                                                        Utility.CAdmin.GetMailSendAuthTypeItemList, _
                                                         Utility.CAdmin.GetMailSendAuthUseUserAuthenticationItemList, _
                                                         Utility.CAdmin.GetMailFromSettingTypeItemList, _
                                                         objParameterInfo, _
                                                         objControlType.ToolTip1, _
                                                         CConst.DoDispValueOnSpread.Yes)

        ' The load-reduction choices depend on whether the device reports an HDD as installed, so
        ' the list is built per device at init time and objDevice must not be Nothing.
        objControlType.ctlSMTPServerLoadReductionSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting), _
                                                             Utility.CAdmin.GetSMTPServerLoadReductionSettingList(objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled), _
                                                            objControlType.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)

        ' Binary division receives the DivisionSize definition, while GetDefaultData formats
        ' DispDivisionSize; the two members are read from different objects.
        objControlType.ctlMailSendBinaryDivision.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendBinaryDivision), _
                                                             objControlType.ToolTip1, _
                                                             objParameterInfo, _
                                                             objParameterInfo.ManageOnMessage, _
                                                             objParameterInfo.ManageOffMessage, _
                                                             CResource.GetResource("ColumnName_MailSendBinaryDivisionSize", "", ""), _
                                                             CConst.DoControlEnable.Yes, _
                                                             CConst.DoDispValueOnSpread.Yes)

    End Sub

    ''' <summary>
    ''' Maps a setting key to its validation definition in Validater.DefDeviceInfoDetail_MailSend.
    ''' The key set differs from the dispatch methods: it also covers the five certificate sub-items
    ''' and the SSL/TLS port, and it has no case for the admin auth-method or auth-setting keys.
    ''' </summary>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem

        ' Nested definitions are reached through their parent. For example, the server limit
        ' resolves to ServerLimit.LimitSize and binary division to BinaryDivision.DivisionSize.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlMailSendEnable : Return Validater.DefDeviceInfoDetail_MailSend.Enable
            Case CConst.TypeAdminSetting.ctlMailSendScanSending : Return Validater.DefDeviceInfoDetail_MailSend.ScanSending
            Case CConst.TypeAdminSetting.ctlMailSendStatusNotify : Return Validater.DefDeviceInfoDetail_MailSend.StatusNotify
            Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify : Return Validater.DefDeviceInfoDetail_MailSend.TotalCounterNotify
            Case CConst.TypeAdminSetting.ctlMailSendServerAddress : Return Validater.DefDeviceInfoDetail_MailSend.ServerAddress
            Case CConst.TypeAdminSetting.ctlMailSendPortNo : Return Validater.DefDeviceInfoDetail_MailSend.PortNo
            ' For ctlMailSendUserEncryption this returns EncryptionSetting. InitControl instead
            ' asks for ctlMailSendSslTslPortNo when setting up that control.
            Case CConst.TypeAdminSetting.ctlMailSendUserEncryption : Return Validater.DefDeviceInfoDetail_MailSend.EncryptionSetting
            ' The five sub-item keys here have no case in GetDisplayData or GetControl, which
            ' return "" and Nothing for them. Example: ctlMailSendCN returns
            ' VerificationStrength.CN here but Nothing from GetControl.
            Case CConst.TypeAdminSetting.ctlMailSendExpirationDate : Return Validater.DefDeviceInfoDetail_MailSend.VerificationStrength.ExpirationDate
            Case CConst.TypeAdminSetting.ctlMailSendCN : Return Validater.DefDeviceInfoDetail_MailSend.VerificationStrength.CN
            Case CConst.TypeAdminSetting.ctlMailSendKeyDirections : Return Validater.DefDeviceInfoDetail_MailSend.VerificationStrength.KeyDirections
            Case CConst.TypeAdminSetting.ctlMailSendChain : Return Validater.DefDeviceInfoDetail_MailSend.VerificationStrength.Chain
            Case CConst.TypeAdminSetting.ctlMailSendLapseConfirmation : Return Validater.DefDeviceInfoDetail_MailSend.VerificationStrength.LapseConfirmation
            ' SslTslPortNo is looked up through its own key rather than through the encryption
            ' key.
            Case CConst.TypeAdminSetting.ctlMailSendSslTslPortNo : Return Validater.DefDeviceInfoDetail_MailSend.SslTslPortNo
            Case CConst.TypeAdminSetting.ctlMailSendTimeOut : Return Validater.DefDeviceInfoDetail_MailSend.TimeOut
            Case CConst.TypeAdminSetting.ctlMailSendServerLimit : Return Validater.DefDeviceInfoDetail_MailSend.ServerLimit.LimitSize
            Case CConst.TypeAdminSetting.ctlMailSendFrom : Return Validater.DefDeviceInfoDetail_MailSend.From
            Case CConst.TypeAdminSetting.ctlSMTPServerLoadReductionSetting : Return Validater.DefDeviceInfoDetail_MailSend.SMTPServerLoadReductionSetting
            Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision : Return Validater.DefDeviceInfoDetail_MailSend.BinaryDivision.DivisionSize
        End Select
        ' Keys without a case, such as ctlMailSendAuthSetting, return Nothing. A caller passing
        ' that into a control's InitControl would hand it no definition.
        Return Nothing

    End Function

#End Region
End Class
End Namespace
