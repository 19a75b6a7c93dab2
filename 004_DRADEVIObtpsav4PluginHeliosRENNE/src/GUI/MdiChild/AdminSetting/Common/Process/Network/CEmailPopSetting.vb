' Maps each mail-receive administration setting, identified by a CConst.TypeAdminSetting value,
' onto the matching child control of an MfpEmailPopSetting form. Callers can then work with a
' setting without knowing the form's layout. Every public shared method first casts the generic
' Control through GetControlType. It then uses a Select Case over the setting type to read the
' control's value or text, return the control, show it, or build the device's original value in
' the control's own string format. InitControl sets up all the controls, with validation
' definitions from GetDefineItem, and GUIToObject hands the whole form back into a device setting
' object. The same setting types recur in each Select Case, so a new setting needs a case in every
' one of them.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Stateless helper: every member is Shared and there are no fields, so each call works only on
    ''' the control and device objects passed in.
    ''' </summary>
    Public Class CEmailPopSetting
        ''' <summary>
        ''' Uses CType, so a control of any other type throws InvalidCastException. Nothing passes
        ''' through as Nothing and fails later, at the first member access on the result. Every
        ''' public method except GetDefineItem goes through this single cast.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As AdminSetting.Network.MfpEmailPopSetting
            Return CType(objControl, AdminSetting.Network.MfpEmailPopSetting)
        End Function
        ''' <summary>
        ''' Returns the GetValue result of the control matching enmType. Any type without a case
        ''' here gets the empty string, including sub-item types such as ctlMailReceiveSslTslPortNo
        ''' or ctlMailReceivePassword. GetDisplayValue differs only in reading GetText.
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strDisp As String = ""

            Dim CompType As AdminSetting.Network.MfpEmailPopSetting = GetControlType(objControl)

            ' Each case reads the control field whose name equals the enum member, so the enum and
            ' the form's control names must stay aligned.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    strDisp = CompType.ctlMailReceiveEnable.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    strDisp = CompType.ctlMailReceiveServerAddress.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    strDisp = CompType.ctlMailReceivePortNo.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    strDisp = CompType.ctlMailReceiveUserSslTsl.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    strDisp = CompType.ctlMailReceiveCheckCertificate.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    strDisp = CompType.ctlMailReceiveUserName.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    strDisp = CompType.ctlMailReceiveApop.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    strDisp = CompType.ctlMailReceiveTimeOut.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    strDisp = CompType.ctlMailReceiveMdnResult.GetValue
                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    strDisp = CompType.ctlMailReceiveAutoReceive.GetValue
                Case CConst.TypeAdminSetting.ctlMailPlintMailReceivePrint
                    strDisp = CompType.ctlMailPlintMailReceivePrint.GetValue
                Case CConst.TypeAdminSetting.ctlMailPlintPrintLimit
                    strDisp = CompType.ctlMailPlintPrintLimit.GetValue
                Case CConst.TypeAdminSetting.ctlMailPlintCompulsionBox
                    strDisp = CompType.ctlMailPlintCompulsionBox.GetValue
            End Select

            Return strDisp
        End Function

        ''' <summary>
        ''' Same dispatch as GetDisplayData, but it reads each control's GetText rather than
        ''' GetValue. The two methods differ only in that call, so a case added to one belongs in
        ''' the other too. Unlisted types leave the empty string.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strValue As String = ""

            Dim CompType As AdminSetting.Network.MfpEmailPopSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    strValue = CompType.ctlMailReceiveEnable.GetText
                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    strValue = CompType.ctlMailReceiveServerAddress.GetText
                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    strValue = CompType.ctlMailReceivePortNo.GetText
                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    strValue = CompType.ctlMailReceiveUserSslTsl.GetText
                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    strValue = CompType.ctlMailReceiveCheckCertificate.GetText
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    strValue = CompType.ctlMailReceiveUserName.GetText
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    strValue = CompType.ctlMailReceiveApop.GetText
                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    strValue = CompType.ctlMailReceiveTimeOut.GetText
                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    strValue = CompType.ctlMailReceiveMdnResult.GetText
                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    strValue = CompType.ctlMailReceiveAutoReceive.GetText
                Case CConst.TypeAdminSetting.ctlMailPlintMailReceivePrint
                    strValue = CompType.ctlMailPlintMailReceivePrint.GetText
                Case CConst.TypeAdminSetting.ctlMailPlintPrintLimit
                    strValue = CompType.ctlMailPlintPrintLimit.GetText
                Case CConst.TypeAdminSetting.ctlMailPlintCompulsionBox
                    strValue = CompType.ctlMailPlintCompulsionBox.GetText

            End Select

            Return strValue
        End Function
        ''' <summary>
        ''' Gives callers the child control itself for a setting. Types without a case fall out of
        ''' the Select and get Nothing, including the sub-item types that VisibleTargetPanel also
        ''' skips, so the result must be checked before use.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim CompType As AdminSetting.Network.MfpEmailPopSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    Return CompType.ctlMailReceiveEnable
                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    Return CompType.ctlMailReceiveServerAddress
                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    Return CompType.ctlMailReceivePortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    Return CompType.ctlMailReceiveUserSslTsl
                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    Return CompType.ctlMailReceiveCheckCertificate
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    Return CompType.ctlMailReceiveUserName
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    Return CompType.ctlMailReceiveApop
                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    Return CompType.ctlMailReceiveTimeOut
                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    Return CompType.ctlMailReceiveMdnResult
                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    Return CompType.ctlMailReceiveAutoReceive
                Case CConst.TypeAdminSetting.ctlMailPlintMailReceivePrint
                    Return CompType.ctlMailPlintMailReceivePrint
                Case CConst.TypeAdminSetting.ctlMailPlintPrintLimit
                    Return CompType.ctlMailPlintPrintLimit
                Case CConst.TypeAdminSetting.ctlMailPlintCompulsionBox
                    Return CompType.ctlMailPlintCompulsionBox

            End Select
            ' Reached for any setting type not matched above.
            Return Nothing
        End Function


        ''' <summary>
        ''' Builds the value the device originally held for one setting, as a string comparable with
        ''' what the controls produce. Single fields are copied across, and Booleans go through
        ''' ToString, so an enabled receiver gives "True". Settings made of several fields are
        ''' passed to the matching control's CreateValueList, so the string is packed in that
        ''' control's own format. Only those composite cases touch objControl, so the simple cases
        ''' still work when it is Nothing. Unlisted types return the empty string.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting _
                                              , ByVal enmType As CConst.TypeAdminSetting _
                                              , ByVal objControl As Control) As String
            Dim strValue As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    strValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    strValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.ServerAddress
                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    strValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.PortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    ' The SSL/TLS flag and its port number are combined into one value. This
                    ' matches InitControl, which configures this control with the
                    ' ctlMailReceiveSslTslPortNo definition.
                    strValue = GetControlType(objControl).ctlMailReceiveUserSslTsl _
                        .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.IsUserSslTsl _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.SslTslPortNo)
                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    ' The five verification flags go in the same order as the five definition
                    ' items InitControl gives this control: expiration date, CN, key directions,
                    ' chain, lapse confirmation. Changing one order without the other would pair
                    ' flags with the wrong items.
                    strValue = GetControlType(objControl).ctlMailReceiveCheckCertificate _
                        .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsExpirationDate _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsCN _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsKeyDirections _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsChain _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.VerificationStrength.IsLapseConfirmation)
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    ' User name, the password-enabled flag and the password are packed together.
                    ' InitControl gives this control both the user and the password definitions.
                    strValue = GetControlType(objControl).ctlMailReceiveUserName _
                        .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.User _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.IsPasswordEnable _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.Password)
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    strValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.IsApop.ToString
                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    strValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.TimeOut
                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    strValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.IsMdnResult.ToString
                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    ' The auto-receive flag and the polling interval form one value. The polling
                    ' interval definition is the one InitControl attaches to this control.
                    strValue = GetControlType(objControl).ctlMailReceiveAutoReceive _
                        .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.AutoReceiveCheck.IsEnable _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.AutoReceiveCheck.PollingInterval)
                Case CConst.TypeAdminSetting.ctlMailPlintMailReceivePrint
                    strValue = objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlMailPlintPrintLimit
                    ' The limit flag and the permission address list are handed to the control
                    ' together, so it can pack them into its single string.
                    strValue = GetControlType(objControl).ctlMailPlintPrintLimit _
                        .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.IsEnable _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.MailReceivePrintLimit.PermissionAddressList)
                Case CConst.TypeAdminSetting.ctlMailPlintCompulsionBox
                    ' The third argument is a constant True, whatever the device data holds.
                    strValue = GetControlType(objControl).ctlMailPlintCompulsionBox _
                        .CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.IsEnable _
                                         , objOriginalDeviceAdminSetting.NetworkSetting.MailReceive.MailReceivePrint.CompulsionBox.BoxDesignationNumber _
                                         , True)


            End Select
            Return strValue
        End Function

        ''' <summary>
        ''' Makes the control for one setting visible. It only ever sets Visible to True, so any
        ''' hiding has to happen elsewhere. A type with no case at all does nothing.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim CompType As AdminSetting.Network.MfpEmailPopSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    CompType.ctlMailReceiveEnable.Visible = True

                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    CompType.ctlMailReceiveServerAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    CompType.ctlMailReceivePortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    CompType.ctlMailReceiveUserSslTsl.Visible = True
                Case CConst.TypeAdminSetting.ctlMailReceiveCheckCertificate
                    CompType.ctlMailReceiveCheckCertificate.Visible = True
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    CompType.ctlMailReceiveUserName.Visible = True
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    CompType.ctlMailReceiveApop.Visible = True
                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    CompType.ctlMailReceiveTimeOut.Visible = True
                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    CompType.ctlMailReceiveMdnResult.Visible = True
                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    CompType.ctlMailReceiveAutoReceive.Visible = True
                Case CConst.TypeAdminSetting.ctlMailPlintMailReceivePrint
                    CompType.ctlMailPlintMailReceivePrint.Visible = True
                Case CConst.TypeAdminSetting.ctlMailPlintPrintLimit
                    CompType.ctlMailPlintPrintLimit.Visible = True
                Case CConst.TypeAdminSetting.ctlMailPlintCompulsionBox
                    CompType.ctlMailPlintCompulsionBox.Visible = True
                ' These sub-item types belong to the composite controls above (SSL/TLS,
                ' certificate check, user name), so there is no separate control to show and the
                ' method returns at once.
                Case CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo
                    Return
                Case CConst.TypeAdminSetting.ctlMailReceiveExpirationDate
                    Return
                Case CConst.TypeAdminSetting.ctlMailReceiveCN
                    Return
                Case CConst.TypeAdminSetting.ctlMailReceiveKeyDirections
                    Return
                Case CConst.TypeAdminSetting.ctlMailReceiveChain
                    Return
                Case CConst.TypeAdminSetting.ctlMailReceiveLapseConfirmation
                    Return
                Case CConst.TypeAdminSetting.ctlMailReceivePassword
                    Return
            End Select
        End Sub
        ''' <summary>
        ''' Delegates the copy from form to device setting object to the form's own GUIToObject. The
        ''' ByRef reference is passed straight on, so a replaced object reaches the caller only if
        ''' the form's method also takes it ByRef.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control _
                                      , ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub
        ''' <summary>
        ''' Initialises all thirteen controls in one pass. Each one gets the shared ToolTip1 and the
        ''' same objParameterInfo, plus either on/off style messages or a definition item from
        ''' GetDefineItem. objDevice is accepted but not read here.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control _
                                      , ByVal objParameterInfo As CParameterInfo _
                                      , ByVal objDevice As CDevice)
            Dim BaseForm As AdminSetting.Network.MfpEmailPopSetting = GetControlType(objControl)

            'GUI初期化
            BaseForm.ctlMailReceiveEnable.InitControl(objParameterInfo.OnMessage _
                                           , objParameterInfo.OffMessage, BaseForm.ToolTip1 _
                                           , objParameterInfo _
                                           , CConst.DoDispValueOnSpread.Yes)
            ' Text inputs take a definition from GetDefineItem plus a PsaInputText control type:
            ' AlphabetAndNumeric for the address, PortNumber for the port.
            BaseForm.ctlMailReceiveServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveServerAddress) _
                                               , GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric _
                                               , BaseForm.ToolTip1 _
                                               , objParameterInfo _
                                               , CConst.IsReadOnly.No _
                                               , CConst.DoDispValueOnSpread.Yes)
            BaseForm.ctlMailReceivePortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceivePortNo) _
                                               , GUI.UserComponent.PsaInputText.ControlType.PortNumber _
                                               , BaseForm.ToolTip1 _
                                               , objParameterInfo _
                                               , CConst.IsReadOnly.No _
                                               , CConst.DoDispValueOnSpread.Yes)
            ' Given the ctlMailReceiveSslTslPortNo definition rather than the UserSslTsl one,
            ' matching GetDefaultData, where this control's value pairs the flag with
            ' SslTslPortNo. It also gets the manage on/off messages and a resource column name,
            ' and passes DoControlEnable.No where the auto-receive control passes Yes.
            BaseForm.ctlMailReceiveUserSslTsl.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo) _
                                               , GUI.UserComponent.PsaInputText.ControlType.PortNumber _
                                               , BaseForm.ToolTip1 _
                                               , objParameterInfo _
                                               , objParameterInfo.ManageOnMessage _
                                               , objParameterInfo.ManageOffMessage _
                                               , Library.CResource.GetResource("ColumnName_MailReceiveSslTslPortNo", "", "") _
                                               , CConst.DoControlEnable.No _
                                               , CConst.IsReadOnly.No _
                                               , CConst.DoDispValueOnSpread.Yes)

            ' The definitions follow the same order GetDefaultData uses for the verification
            ' flags.
            BaseForm.ctlMailReceiveCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveExpirationDate) _
                                                 , GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveCN) _
                                                 , GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveKeyDirections) _
                                                 , GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveChain) _
                                                 , GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveLapseConfirmation) _
                                                 , BaseForm.ToolTip1 _
                                                 , objParameterInfo _
                                                 , CConst.DoDispValueOnSpread.Yes)
            ' Takes both the user and the password definitions, since this one control carries the
            ' user name, the password flag and the password.
            BaseForm.ctlMailReceiveUserName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveUserName) _
                                             , GetDefineItem(CConst.TypeAdminSetting.ctlMailReceivePassword) _
                                             , BaseForm.ToolTip1 _
                                             , objParameterInfo _
                                             , Library.CResource.GetResource("ListColumn_UserName", "", "") _
                                             , CConst.DoDispValueOnSpread.Yes)
            BaseForm.ctlMailReceiveApop.InitControl(objParameterInfo.OnMessage _
                                           , objParameterInfo.OffMessage _
                                           , BaseForm.ToolTip1 _
                                           , objParameterInfo _
                                           , CConst.DoDispValueOnSpread.Yes)
            ' The selectable timeout entries come from
            ' Utility.CAdmin.GetMailReceiveTimeOutItemList, alongside the timeout definition.
            BaseForm.ctlMailReceiveTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveTimeOut) _
                                                , Utility.CAdmin.GetMailReceiveTimeOutItemList() _
                                                , BaseForm.ToolTip1 _
                                                , objParameterInfo _
                                                , CConst.DoDispValueOnSpread.Yes)
            ' The MDN result toggle uses the use / do-not-use messages instead of on/off.
            BaseForm.ctlMailReceiveMdnResult.InitControl(objParameterInfo.DoUseMessage _
                                               , objParameterInfo.DoNotUseMessage _
                                               , BaseForm.ToolTip1 _
                                               , objParameterInfo _
                                               , CConst.DoDispValueOnSpread.Yes)
            ' A ValueArea input checked against the polling-interval definition, with the manage
            ' messages for its toggle and DoControlEnable.Yes.
            BaseForm.ctlMailReceiveAutoReceive.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailReceiveAutoReceive) _
                                               , GUI.UserComponent.PsaInputText.ControlType.ValueArea _
                                               , BaseForm.ToolTip1 _
                                               , objParameterInfo _
                                               , objParameterInfo.ManageOnMessage _
                                               , objParameterInfo.ManageOffMessage _
                                               , Library.CResource.GetResource("ListColumn_MailReceivePollingTime", "", "") _
                                               , CConst.DoControlEnable.Yes _
                                               , CConst.IsReadOnly.No _
                                               , CConst.DoDispValueOnSpread.Yes)
            BaseForm.ctlMailPlintMailReceivePrint.InitControl(objParameterInfo.OnMessage _
                                               , objParameterInfo.OffMessage _
                                               , BaseForm.ToolTip1 _
                                               , objParameterInfo _
                                               , CConst.DoDispValueOnSpread.Yes)
            ' These last two controls receive only the messages, tooltip and parameter info. They
            ' get no DoDispValueOnSpread argument and no definition from GetDefineItem, so their
            ' cases in GetDefineItem are not reached from this method.
            BaseForm.ctlMailPlintPrintLimit.InitControl(objParameterInfo.OnMessage _
                                                        , objParameterInfo.OffMessage _
                                                        , BaseForm.ToolTip1 _
                                                        , objParameterInfo)
            BaseForm.ctlMailPlintCompulsionBox.InitControl(objParameterInfo.OnMessage _
                                               , objParameterInfo.OffMessage _
                                               , BaseForm.ToolTip1 _
                                               , objParameterInfo)
        End Sub

        ''' <summary>
        ''' Maps a setting type to its validation definition under
        ''' Define.Validater.DefDeviceInfoDetail_MailReceive. The sub-item types (SSL/TLS port, each
        ''' certificate check, password) have entries here even though the other dispatch methods
        ''' skip them, because InitControl requests them directly. Types without a case, such as
        ''' ctlMailPlintMailReceivePrint, return Nothing.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlMailReceiveEnable
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.Enable
                Case CConst.TypeAdminSetting.ctlMailReceiveServerAddress
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.ServerAddress
                Case CConst.TypeAdminSetting.ctlMailReceivePortNo
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.PortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserSslTsl
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.UserSslTsl
                Case CConst.TypeAdminSetting.ctlMailReceiveExpirationDate
                    ' The certificate checks are read from the nested VerificationStrength group,
                    ' one definition per flag.
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.VerificationStrength.ExpirationDate
                Case CConst.TypeAdminSetting.ctlMailReceiveCN
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.VerificationStrength.CN
                Case CConst.TypeAdminSetting.ctlMailReceiveKeyDirections
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.VerificationStrength.KeyDirections
                Case CConst.TypeAdminSetting.ctlMailReceiveChain
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.VerificationStrength.Chain
                Case CConst.TypeAdminSetting.ctlMailReceiveLapseConfirmation
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.VerificationStrength.LapseConfirmation
                Case CConst.TypeAdminSetting.ctlMailReceiveSslTslPortNo
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.SslTslPortNo
                Case CConst.TypeAdminSetting.ctlMailReceiveUserName
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.User
                Case CConst.TypeAdminSetting.ctlMailReceivePassword
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.Password
                Case CConst.TypeAdminSetting.ctlMailReceiveApop
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.Apop
                Case CConst.TypeAdminSetting.ctlMailReceiveTimeOut
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.TimeOut
                Case CConst.TypeAdminSetting.ctlMailReceiveMdnResult
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.ReplayMdn
                Case CConst.TypeAdminSetting.ctlMailReceiveAutoReceive
                    ' The auto-receive setting is validated through its polling-interval
                    ' definition, the only numeric part of that composite value.
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.AutoReceiveCheck.PollingInterval
                Case CConst.TypeAdminSetting.ctlMailPlintPrintLimit
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.AutoReceiveCheck.PollingInterval
                Case CConst.TypeAdminSetting.ctlMailPlintCompulsionBox
                    Return Define.Validater.DefDeviceInfoDetail_MailReceive.AutoReceiveCheck.PollingInterval
                Case Else
                    Return Nothing
            End Select

        End Function

    End Class
End Namespace
