' Validates the Android panel network settings. Each of nine fields is checked against its
' counterpart in the definition object, and then two cross-field rules tied to PreferredBootMode
' are applied. Errors accumulate in the shared Validater.ErrorLists, which Valids clears at the
' start, and the return value is True only when that list is still empty. Combination errors carry
' a message built by GetCombinationErrMsg from resource text, while the per-field checks record
' only the item key.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

''' <summary>
''' 入力チェッククラス
''' </summary>
''' <remarks></remarks>
Namespace Define.Valid.DevicePermanentSetting
    Public Class AndroidPanel
        Inherits Check.CommonCheck

        ''' <summary>
        ''' 入力チェック
        ''' </summary>
        ''' <param name="objCheckObject">チェック値</param>
        ''' <param name="objDefObject">チェック定義</param>
        ''' <remarks>入力項目チェックを行う</remarks>
        Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CAndroidPanel, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.CAndroidPanel) As Boolean

            'エラー項目クリア
            Validater.ErrorLists.Clear()

            '拡張表示方法(Format)
            If Not chkDefineItem(objCheckObject.DisplayMethod, objDefObject.DisplayMethod) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_DisplayMethod)
            End If
            '拡張接続タイムアウト(Format)
            If Not chkDefineItem(objCheckObject.ConnectionTimeout, objDefObject.ConnectionTimeout) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_ConnectionTimeout)
            End If
            '接続の許可(Format)
            If Not chkDefineItem(objCheckObject.AllowConnection, objDefObject.AllowConnection) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_AllowConnection)
            End If
            '続行中ジョブチェック表示Format
            If Not chkDefineItem(objCheckObject.ContinuedOperationCheckDisplay, objDefObject.ContinuedOperationCheckDisplay) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_ContinuedOperationCheckDisplay)
            End If
            '遠隔キーボード可/否(Format)
            If Not chkDefineItem(objCheckObject.RemoteKeyboard, objDefObject.RemoteKeyboard) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_RemoteKeyboard)
            End If
            '接続確認画面表示(Format)
            If Not chkDefineItem(objCheckObject.ConnectConfirmationScreen, objDefObject.ConnectConfirmationScreen) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_ConnectConfirmationScreen)
            End If
            '連携/非連携の選択(Format)
            If Not chkDefineItem(objCheckObject.AddressBookCollaboration, objDefObject.AddressBookCollaboration) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_AddressBookCollaboration)
            End If
            '装置への取込(Format)
            If Not chkDefineItem(objCheckObject.ScanToAndroid, objDefObject.ScanToAndroid) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_ScanToAndroid)
            End If
            '推奨ブートモード(Format)
            If Not chkDefineItem(objCheckObject.PreferredBootMode, objDefObject.PreferredBootMode) Then
                setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_PreferredBootMode)
            End If

            ' The combination rules run regardless of the per-field results, so one field may
            ' yield both a format error and a combination error. Select Case compares the raw
            ' string: a Nothing mode matches no case, and any mode other than these two skips both
            ' rules.
            Select Case objCheckObject.PreferredBootMode
                Case "AddressBookLinkedMode"
                    ' Putting the literal first means a Nothing AddressBookCollaboration simply
                    ' compares unequal instead of throwing. For example, mode
                    ' AddressBookLinkedMode with AddressBookCollaboration "Off" records
                    ' AndroidPanel_PreferredBootMode_AddressOff, while any other value records
                    ' nothing here.
                    If "Off".Equals(objCheckObject.AddressBookCollaboration) Then
                        '推奨ブートモード＜簡易住所帳連携モード＞設定時、連携/非連携の選択＜Off＞の組み合わせ不可
                        Dim prferrdBootModeName As String = CResource.GetResource("ColumnName_PreferredBootMode", "", "")
                        Dim cmbApplicationDisplayBotMode As String = CResource.GetResource("PreferredBootMode_AddressBookLinkedMode", "", "")
                        Dim addressbookCollaborationName As String = CResource.GetResource("ColumnName_AddressBookCollaboration", "", "")
                        Dim cmbAddressBookCollaborationOff As String = CResource.GetResource("AddressBookCollaboration_Off", "", "")
                        ' The four resource strings are passed as the column name and value name
                        ' of the boot mode, followed by the column name and value name of the
                        ' conflicting field.
                        Dim sErrMsg As String = GetCombinationErrMsg(prferrdBootModeName, cmbApplicationDisplayBotMode, addressbookCollaborationName, cmbAddressBookCollaborationOff)
                        setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_PreferredBootMode_AddressOff, sErrMsg)
                    End If
                Case "RemoteKeyboardOperationMode"
                    ' The remote keyboard gets the same rule: RemoteKeyboardOperationMode together
                    ' with RemoteKeyboard "Off" is rejected under its own item key.
                    If "Off".Equals(objCheckObject.RemoteKeyboard) Then
                        '推奨ブートモード＜遠隔キーボード操作モード＞設定時、遠隔キーボード可否の選択-遠隔キーボードの可否＜Off＞の組み合わせ不可
                        Dim prferrdBootModeName As String = CResource.GetResource("ColumnName_PreferredBootMode", "", "")
                        Dim cmbApplicationDisplayBotMode As String = CResource.GetResource("PreferredBootMode_RemoteKeyboardOperationMode", "", "")
                        Dim remoteKeyBoardName As String = CResource.GetResource("ColumnName_RemoteKeyboard", "", "")
                        Dim cmbRemoteKeyBoardOff As String = CResource.GetResource("RemoteKeyboard_Off", "", "")
                        Dim sErrMsg As String = GetCombinationErrMsg(prferrdBootModeName, cmbApplicationDisplayBotMode, remoteKeyBoardName, cmbRemoteKeyBoardOff)
                        setErrorItem(Fixed.ANDROIDPANEL.AndroidPanel_PreferredBootMode_RemoteKeyBoardOff, sErrMsg)
                    End If
            End Select

            ' The result is read from the shared list, so errors from both the field checks and
            ' the combination checks count toward False.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Formats the DisableCombination_Sametime resource with two item/value name pairs as
        ''' arguments 0 to 3. Any exception from the lookup or the formatting is swallowed and an
        ''' empty string is returned. The combination error is then still recorded, only without
        ''' message text.
        ''' </summary>
        Private Shared Function GetCombinationErrMsg(ByVal sItemResource1 As String, ByVal sValureResource1 As String, ByVal sItemResource2 As String, ByVal sValureResource2 As String) As String
            Dim sRetErrMsg As String = String.Empty
            Try
                sRetErrMsg = String.Format(CResource.GetResource("DisableCombination_Sametime", "", ""), sItemResource1, sValureResource1, sItemResource2, sValureResource2)
            Catch
                sRetErrMsg = String.Empty
            End Try
            Return sRetErrMsg
        End Function

    End Class
End Namespace
