' Lets the device view import IC card authentication data for users through an external import
' wizard. It also holds private helpers for choosing a card reader, reading the key mode,
' converting monochrome function limits and checking IP filter support. Both import handlers
' follow the same path. They map the device's configured card type to a wizard card-type code,
' collect the names and current auth data of users with pending edits, and run the wizard. They
' then write the returned auth data back onto matching users in m_DeviceInfo's user collection,
' recheck each one with CUser.Validator, set its edit flag from the outcome, and refresh the user
' list, the parameter tree and a count message.
#Region " Imports "

Imports System.IO
Imports System.Resources

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Wizard.CommonPanel
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption

#End Region

Namespace GUI.Main

    Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form
        Implements bt.psda.pluginAction.PluginImpl.pluginAction
        Implements bt.psda.Core.PluginAppInterface.pluginInterface.IAction

        Private Delegate Sub CallDelegate()

#Region "Plugin interface"


#End Region

#Region "Plugin: File import from H10301 file"
        ''' <summary>
        ''' Treat clicking file import from H10301 file menu
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub mnuFileImportFromH10302File_Click(ByVal sender As Object, ByVal e As System.EventArgs)

            ' Stays 0 when the configured card type matches none of the cases below, and
            ' strAuthMethodCard then stays empty. The wizard is then built with 0, and matched
            ' users get an empty CardType string.
            Dim CardTypeForImport As Integer = 0

            Dim sAuthMethod As String
            sAuthMethod = "CardAuth"

            Dim strAuthMethodCard As String = ""

            ' "Hid" and "HidIClass" map to the same wizard code but keep their own text, so the
            ' CardType written to each user mirrors the device setting exactly. The card type is
            ' read from DeviceDataB02, while the users are read from DeviceData.
            Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                Case "Felica"
                    CardTypeForImport = v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_FeliCa
                    strAuthMethodCard = "Felica"
                Case "Mifare"
                    CardTypeForImport = v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_Mifare
                    strAuthMethodCard = "Mifare"
                Case "Hid"
                    CardTypeForImport = v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_HIDIClass
                    strAuthMethodCard = "Hid"
                Case "HidIClass"
                    CardTypeForImport = v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_HIDIClass
                    strAuthMethodCard = "HidIClass"
            End Select

            'Find the AuthData previously set in the current device settings.  
            Dim previousSettings As New System.Collections.Hashtable

            ' Only users carrying an Add, Modify or Delete flag are offered to the wizard, and
            ' unflagged users are neither shown nor updated later. Keys are user names, so if two
            ' flagged users share a name, the later one's auth data replaces the earlier one's.
            For Each newRow As bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
                'Only add users with edited flags.
                If (newRow.EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add _
                    OrElse newRow.EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify _
                    OrElse newRow.EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete) Then
                    previousSettings(newRow.AuthUserSetting.UserName) = newRow.UserAuthData.AuthData
                End If

            Next


            'Bring up the wizard panel and enter the user authentication data.
            Dim namesAndCards(previousSettings.Count - 1, 1) As String
            ' namesAndCards is indexed (user, column): column 0 holds the user name and column 1
            ' the auth data as text. With no flagged users its upper bound is -1, which gives an
            ' empty array rather than an error.
            Dim i As Integer = 0
            For Each username As String In previousSettings.Keys
                namesAndCards(i, 0) = username
                namesAndCards(i, 1) = Convert.ToString(previousSettings(username))
                i += 1
            Next

            ' The wizard is given the current name and auth-data pairs along with the card-type
            ' code chosen above.
            Dim myWizardControl As v4.Library.H10301Import.CWizardControl = _
                New v4.Library.H10301Import.CWizardControl(namesAndCards, CardTypeForImport)

            ' The argument to Execute is the import format, and this handler passes H10302. The
            ' card variant from the Select Case reaches the wizard only through the constructor.
            myWizardControl.Execute(v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10302)

            'Check the return value of the Execute, that is the return value of wizard panel.
            Dim result As String(,) = myWizardControl.GetResultArray()
            ' Nothing means the wizard was cancelled, and the device data is left untouched.
            If result Is Nothing Then
                'The user presses exit or closes the window by on the screen.
                Exit Sub
            Else
                'Replace the previous settings with the new settings for usernames and authdata.
                Dim users As New Hashtable

                ' Builds a name-to-index map over the same flagged users, so that wizard rows can
                ' be written back by position in UserCollection. Empty or Nothing names are
                ' skipped and can never match. For a repeated name, the highest index wins.
                For i = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                    If (m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add _
                         OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify _
                         OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete) Then

                        Dim username As String = m_DeviceInfo.DeviceData.Authentication.UserCollection(i).AuthUserSetting.UserName

                        If (username IsNot Nothing) AndAlso ("".Equals(username) = False) Then
                            users(username) = i
                        End If
                    End If
                Next

                Dim myChangedUserCount As Integer = 0
                Dim strError As String = ""
                ' The result array uses the transposed layout of namesAndCards: row 0 holds user
                ' names and row 1 auth data, one column per entry. That is why the loop runs over
                ' the upper bound of dimension 1. Names the map does not contain are skipped
                ' without any message.
                For j As Integer = 0 To result.GetUpperBound(1)
                    Dim tempUsername As String = result(0, j)
                    Dim tempAuthdata As String = result(1, j)

                    If users.ContainsKey(tempUsername) Then
                        Dim userIndex As Integer = Convert.ToInt32(users(tempUsername))
                        ' Auth data, card type and the card-login method are all written before
                        ' validation, so Validator sees the user as it will be after the import.
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).UserAuthData.AuthData = tempAuthdata
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).UserAuthData.CardType = strAuthMethodCard
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).UserAuthData.DeviceAuthMethod = sAuthMethod   ' set Ic card login
                        ' strError is passed by the same variable on every iteration and is not
                        ' shown to the user in this method.
                        If Not (HeliosRENNEVOPh21MRPlugin.Utility.CUser.Validator(m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex), _
                                                      m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                                      m_DeviceInfo.DeviceData.Authentication.AuthSetting, userIndex, _
                                                      m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                                                      m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                                                      CUser.IsVisibleTrackSetting(m_DeviceInfo), strError, _
                                                      m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting)) Then
                            ' A user that fails validation is flagged Delete_Add, and the imported
                            ' values stay on the user either way.
                            m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete_Add

                        Else

                            ' A user that passes keeps an Add or Delete flag and otherwise becomes
                            ' Modify. Since only flagged users reach this point, a Modify user
                            ' stays Modify.
                            If (m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).EditFlag <> bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add _
                                AndAlso m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).EditFlag <> bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete) Then
                                m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify
                            End If
                        End If

                        ' Counts every matched user, whether or not it passed validation, so the
                        ' message reports matches rather than valid users.
                        myChangedUserCount += 1


                    End If

                Next

                'Generate info dialog.
                If (myChangedUserCount > 0) Then
                    ' The user list and parameter tree are redrawn only when at least one user
                    ' matched. With zero matches the user sees the not-match error instead.
                    AbstractMfpView.ListViewUser(GetTargetView())
                    m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
                    ' The matched-user count is the single argument for the UpdateCount message
                    ' text.
                    m_MessageBox.ShowConfirmMessage("Message_ICCardFileImport_UpdateCount", New Object() {myChangedUserCount})

                Else
                    m_MessageBox.ShowErrorMsg("Message_ICCardFileImport_NotMatch", "")

                End If
            End If

        End Sub

        ''' <summary>
        ''' Same flow as the H10302 handler, with two differences. The wizard runs with the
        ''' H10304_Unknown format, and after a passing validation only an Add flag is kept.
        ''' </summary>
        Private Sub mnuFileImportFromH10304File_Click(ByVal sender As Object, ByVal e As System.EventArgs)

            Dim CardTypeForImport As Integer = 0
            Dim strAuthMethodCard As String = ""
            Dim sAuthMethod As String
            sAuthMethod = "CardAuth"


            Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                Case "Felica"
                    CardTypeForImport = v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_FeliCa
                    strAuthMethodCard = "Felica"
                Case "Mifare"
                    CardTypeForImport = v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_Mifare
                    strAuthMethodCard = "Mifare"
                Case "Hid"
                    CardTypeForImport = v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_HIDIClass
                    strAuthMethodCard = "Hid"
                Case "HidIClass"
                    CardTypeForImport = v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_HIDIClass
                    strAuthMethodCard = "HidIClass"
            End Select

            'Find the AuthData previously set in the current device settings.  
            Dim previousSettings As New System.Collections.Hashtable

            For Each newRow As bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
                'Only add users with edited flags.
                If (newRow.EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add _
                    OrElse newRow.EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify _
                    OrElse newRow.EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete) Then
                    previousSettings(newRow.AuthUserSetting.UserName) = newRow.UserAuthData.AuthData
                End If

            Next


            'Bring up the wizard panel and enter the user authentication data.
            Dim namesAndCards(previousSettings.Count - 1, 1) As String
            Dim i As Integer = 0
            For Each username As String In previousSettings.Keys
                namesAndCards(i, 0) = username
                namesAndCards(i, 1) = Convert.ToString(previousSettings(username))
                i += 1
            Next

            Dim myWizardControl As v4.Library.H10301Import.CWizardControl = _
                New v4.Library.H10301Import.CWizardControl(namesAndCards, CardTypeForImport)

            ' H10304_Unknown is the format given to Execute, while the concrete card variant from
            ' the Select Case above goes only to the constructor.
            myWizardControl.Execute(v4.Library.H10301Import.Utility.CConst.HIDCardTypes.H10304_Unknown)

            'Check the return value of the Execute, that is the return value of wizard panel.
            Dim result As String(,) = myWizardControl.GetResultArray()
            If result Is Nothing Then
                'The user presses exit or closes the window by on the screen.
                Exit Sub
            Else
                'Replace the previous settings with the new settings for usernames and authdata.
                Dim users As New Hashtable

                For i = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                    If (m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add _
                         OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify _
                         OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete) Then

                        Dim username As String = m_DeviceInfo.DeviceData.Authentication.UserCollection(i).AuthUserSetting.UserName

                        If (username IsNot Nothing) AndAlso ("".Equals(username) = False) Then
                            users(username) = i
                        End If
                    End If
                Next

                Dim myChangedUserCount As Integer = 0
                Dim strError As String = ""
                For j As Integer = 0 To result.GetUpperBound(1)
                    Dim tempUsername As String = result(0, j)
                    Dim tempAuthdata As String = result(1, j)

                    If users.ContainsKey(tempUsername) Then
                        Dim userIndex As Integer = Convert.ToInt32(users(tempUsername))
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).UserAuthData.AuthData = tempAuthdata
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).UserAuthData.CardType = strAuthMethodCard
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).UserAuthData.DeviceAuthMethod = sAuthMethod   ' set Ic card login

                        If Not (HeliosRENNEVOPh21MRPlugin.Utility.CUser.Validator(m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex), _
                                                      m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                                      m_DeviceInfo.DeviceData.Authentication.AuthSetting, userIndex, _
                                                      m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                                                      m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                                                      CUser.IsVisibleTrackSetting(m_DeviceInfo), strError, _
                                                      m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting)) Then
                            m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Delete_Add

                        Else

                            ' Unlike the H10302 handler, Delete is not excluded here, so a
                            ' Delete-flagged user that passes validation becomes Modify.
                            If (m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).EditFlag <> bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add) Then
                                m_DeviceInfo.DeviceData.Authentication.UserCollection(userIndex).EditFlag = bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify
                            End If
                        End If

                        ' As in the other handler, users that fail validation are counted too.
                        myChangedUserCount += 1


                    End If

                Next

                'Generate info dialog.
                If (myChangedUserCount > 0) Then
                    AbstractMfpView.ListViewUser(GetTargetView())
                    m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
                    m_MessageBox.ShowConfirmMessage("Message_ICCardFileImport_UpdateCount", New Object() {myChangedUserCount})

                Else
                    m_MessageBox.ShowErrorMsg("Message_ICCardFileImport_NotMatch", "")

                End If
            End If

        End Sub
#End Region

#Region "Private"

        ''' <summary>
        ''' Chooses a card reader by crossing two 3-bit masks: the card types the device's loading
        ''' option enables and the reader plugins that are installed. Bit 4 pairs the plain Mifare
        ''' setting with the CICCardPlugin reader (AU201), bit 2 pairs MifarePid with
        ''' CMifarePidCardPlugin, and bit 1 pairs LegicPid with CLegicPidCardPlugin.
        ''' </summary>
        Private Function UseReaderForTypeACard() As String

            Dim legic As New bt.Library.UserAuth.CLegicPidCardPlugin
            Dim mifare As New bt.Library.UserAuth.CMifarePidCardPlugin
            Dim au201 As New bt.Library.UserAuth.CICCardPlugin

            Dim EnableLegicPid As Boolean = False
            Dim EnableMifarePid As Boolean = False
            Dim EnableMifare As Boolean = False

            Dim LegicInstallStatus As Boolean = False
            Dim MifareInstallStatus As Boolean = False
            Dim AU201InstallStatus As Boolean = False

            Dim EngineSetting As Integer = 0
            Dim InstallStatus As Integer = 0

            Dim result As Integer = 0

            ' Returned unchanged only when no reader plugin is installed, whatever the device
            ' enables.
            Dim strCardType As String = "_None"

            'Determine whether the devices loadinfo has enabled card types
            If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableLegicPid _
            AndAlso m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifare Then
                ' Both PID variants also require EnableMifare, so a PID flag alone leaves its bit
                ' clear.
                EnableLegicPid = True
            End If
            If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifarePid _
            AndAlso m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifare Then
                EnableMifarePid = True
            End If
            ' Plain Mifare counts only when neither PID variant is on, so bit 4 never combines
            ' with bits 2 or 1. EngineSetting is therefore 0, 1, 2, 3 or 4.
            If EnableMifarePid = False AndAlso EnableLegicPid = False _
            AndAlso m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.EnableCardType.EnableMifare Then
                EnableMifare = True
            End If

            'Determine whether the devices setting have enabled card types  

            If EnableMifare Then
                ' Assigned rather than added because it is the first bit set, and the later bits
                ' add onto it.
                EngineSetting = 4
            End If

            If EnableMifarePid Then
                EngineSetting += 2
            End If

            If EnableLegicPid Then
                EngineSetting += 1
            End If

            'Determine whether the reader components are available   
            LegicInstallStatus = CType(legic.IsInstalled, Boolean)
            ' IsInstalled is converted with CType, so its value must be convertible to Boolean.
            MifareInstallStatus = CType(mifare.IsInstalled, Boolean)
            AU201InstallStatus = CType(au201.IsInstalled, Boolean)


            ' InstallStatus uses the same bit positions as EngineSetting, so the two can be
            ' combined with And.
            If (AU201InstallStatus = True) Then
                InstallStatus = 4
            End If

            If (MifareInstallStatus = True) Then
                InstallStatus += 2
            End If

            If (LegicInstallStatus = True) Then
                InstallStatus += 1
            End If

            'Combine the two step to determine the result
            result = (EngineSetting And InstallStatus)

            ' Zero means nothing enabled is also installed, and the choice falls back to the first
            ' installed reader in the order AU201, Mifare, Legic. Example: only plain Mifare
            ' enabled (EngineSetting 4) and only the Legic plugin installed (InstallStatus 1)
            ' gives 4 And 1 = 0, so the result is "Legic".
            If (result = 0) Then

                If (AU201InstallStatus = True) Then
                    strCardType = "AU201"

                ElseIf (MifareInstallStatus = True) Then
                    strCardType = "Mifare"
                ElseIf (LegicInstallStatus = True) Then
                    strCardType = "Legic"
                End If

            Else

                ' Otherwise the highest matching bit wins. Example: MifarePid and LegicPid both
                ' enabled along with Mifare gives EngineSetting 3. The Mifare and AU201 plugins
                ' installed gives InstallStatus 6. 3 And 6 = 2, so the result is "Mifare".
                If ((result And 4) = 4) Then
                    strCardType = "AU201"
                ElseIf ((result And 2) = 2) Then
                    strCardType = "Mifare"
                ElseIf ((result And 1) = 1) Then
                    strCardType = "Legic"
                End If
            End If

            Return strCardType

        End Function
        ''' <summary>
        ''' True only when KeyMode equals "VendorKM" exactly, because String.Equals compares
        ''' ordinally and is case-sensitive.
        ''' </summary>
        Private Function IsVendorKM() As Boolean
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode.Equals("VendorKM") = True Then
                Return True
            Else
                Return False
            End If

        End Function
        ''' <summary>
        ''' If the device is monochrome model, user function is changed Color to Black
        ''' </summary>
        ''' <param name="sourceList"></param>
        ''' <remarks></remarks>
        Private Sub ConvertUserFunctionLimit(ByRef sourceList As bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfoCollection)
            ' A Nothing list leaves the users unchanged, and so does a color device. The parameter
            ' is ByRef, but only the items' settings are modified; the list reference itself is
            ' never reassigned.
            If (sourceList Is Nothing) Then
                Return
            End If

            If (Not m_DeviceInfo.IsMonoMachine) Then
                Return
            End If

            For Each userInfo As bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo In sourceList
                ' The three color-related limits of each user are remapped, and the other
                ' FunctionLimit fields are left as they are.
                userInfo.AuthUserSetting.FunctionLimit.EnableCopy2 = ConvertFunctionLimitforMono(userInfo.AuthUserSetting.FunctionLimit.EnableCopy2)
                userInfo.AuthUserSetting.FunctionLimit.EnablePrint2 = ConvertFunctionLimitforMono(userInfo.AuthUserSetting.FunctionLimit.EnablePrint2)
                userInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2 = ConvertFunctionLimitforMono(userInfo.AuthUserSetting.FunctionLimit.EnablePrintSend2)
            Next

        End Sub

        ''' <summary>
        ''' If the device is monochrome model, track function is changed Color to Black
        ''' </summary>
        ''' <param name="sourceList"></param>
        ''' <remarks></remarks>
        Private Sub ConvertTrackFunctionLimit(ByRef sourceList As bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfoCollection)
            If (sourceList Is Nothing) Then
                Return
            End If

            If (Not m_DeviceInfo.IsMonoMachine) Then
                Return
            End If

            ' Applies the same remapping as ConvertUserFunctionLimit to each track's settings,
            ' with the same early returns for Nothing and color devices.
            For Each trackInfo As bt.psa.v4.DataObjectV719.Device.UserAuth.CTrackInfo In sourceList
                trackInfo.TrackSetting.FunctionLimit.EnableCopy2 = ConvertFunctionLimitforMono(trackInfo.TrackSetting.FunctionLimit.EnableCopy2)
                trackInfo.TrackSetting.FunctionLimit.EnablePrint2 = ConvertFunctionLimitforMono(trackInfo.TrackSetting.FunctionLimit.EnablePrint2)
                trackInfo.TrackSetting.FunctionLimit.EnablePrintSend2 = ConvertFunctionLimitforMono(trackInfo.TrackSetting.FunctionLimit.EnablePrintSend2)
            Next

        End Sub

        ''' <summary>
        ''' "Off" is kept. Any other value, including Nothing or an unrecognized string, becomes
        ''' "All" when the application option BulkFunctionConvertTrueIsColor is set and "BlackOnly"
        ''' otherwise. Example: with the option off, "All" becomes "BlackOnly".
        ''' </summary>
        Private Function ConvertFunctionLimitforMono(ByVal source As String) As String
            If ("Off".Equals(source)) Then
                Return "Off"
            End If

            If (m_AppOption.BulkFunctionConvertTrueIsColor) Then
                Return "All"

            Else
                Return "BlackOnly"

            End If
        End Function

        ''' <summary>
        ''' Check the IPFilterSetting can be enable or disable.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function CanIpfilterNow() As Boolean

            ' Returns the device's IsAllowIPFilterSetting support flag unchanged, and no other
            ' setting affects the result.
            If (m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting) Then
                Return True
            Else
                Return False
            End If
        End Function
#End Region

    End Class

End Namespace
