' Part of the device view form: it builds template copies, implements the plugin action
' interface's menu and button enabling, checks device types, settles authentication-server edit
' flags and imports IC card data into device users. GetTemplate works on a copy of the plugin
' template and rebuilds its V50 user and track lists from the older lists when their counts
' differ, then saves and returns a further copy. The IC card import reads m_DeviceInfo's user
' collection twice. The first pass gives the import wizard the existing names and card data. The
' second maps names to collection indexes so each wizard record can be written back, revalidated
' and re-flagged before the user list and tree are refreshed.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v3.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV50.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' テンプレートのCopy処理(画面ごとに必要)
    ''' </summary>
    ''' <returns>コピーされたCTemplateクラス</returns>
    ''' <remarks></remarks>
    Public Function GetTemplate() As CTemplate
        ' Every change below is made on this copy, never on the plugin's own Template; m_AppOption
        ' is also reloaded from disk here because the user conversion below needs it.
        Dim objNewTemplate As CTemplate = Me.m_HeliosRENNEVOPh21MRPlugin.Template.Copy()

        'v5.0対応(v2.0の構造をv5.0の構造に移し変える)
        Me.m_AppOption = CAppOption.CreateInstance(Me.GetAppOptionPath)
        Dim objUserSettingTempalte As CUserSettingTemplateV50 = Nothing
        Dim objTrackSettingTemplate As CTrackSettingTemplateV50 = Nothing
        ' The V50 list is treated as stale only when its count differs from the older list. Equal
        ' counts skip the rebuild even if entries differ. A mismatch discards the whole V50 list
        ' and rebuilds it, so any V50-only entries are lost.
        If objNewTemplate.UserTemplateList.Count <> objNewTemplate.UserTemplateListV50.Count Then
            objNewTemplate.UserTemplateListV50.Clear()
            For Each objTemplate As CUserSettingTemplate In objNewTemplate.UserTemplateList
                objUserSettingTempalte = New CUserSettingTemplateV50 '過去データ対応
                ' objSave is the fresh V50 template's own AuthUserSetting object; the converter
                ' fills it in place, which is why no assignment back is needed.
                Dim objSave As CAuthUserSetting = objUserSettingTempalte.Template.AuthUserSetting
                DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV50.UserAuth.CUser.ConvertAuthUserSetting(objTemplate.Template.AuthUserSetting, objSave, Me.m_AppOption)
                objUserSettingTempalte.Index = objTemplate.Index
                objUserSettingTempalte.IsDefault = objTemplate.IsDefault
                objUserSettingTempalte.IsSystemTemplate = objTemplate.IsSystemTemplate
                objUserSettingTempalte.TemplateName = objTemplate.TemplateName
                ' A copy is added rather than objUserSettingTempalte itself, so each list entry is
                ' a separate object even though the loop variable is reused.
                objNewTemplate.UserTemplateListV50.Add(objUserSettingTempalte.Copy())
            Next objTemplate
        End If
        ' Same count-based rebuild as for user templates, for track settings; this converter takes
        ' no app option.
        If objNewTemplate.TrackTemplateList.Count <> objNewTemplate.TrackTemplateListV50.Count Then
            objNewTemplate.TrackTemplateListV50.Clear()
            For Each objTemplate As CTrackSettingTemplate In objNewTemplate.TrackTemplateList
                objTrackSettingTemplate = New CTrackSettingTemplateV50 '過去データ対応
                Dim objSave As CTrackSetting = objTrackSettingTemplate.Template.TrackSetting
                DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV50.UserAuth.CTrack.ConvertTrackSetting(objTemplate.Template.TrackSetting, objSave)
                objTrackSettingTemplate.Index = objTemplate.Index
                objTrackSettingTemplate.IsDefault = objTemplate.IsDefault
                objTrackSettingTemplate.IsSystemTemplate = objTemplate.IsSystemTemplate
                objTrackSettingTemplate.TemplateName = objTemplate.TemplateName
                objNewTemplate.TrackTemplateListV50.Add(objTrackSettingTemplate.Copy())
            Next objTemplate
        End If

        ' The rebuilt copy is saved, then yet another copy is returned, so the caller gets an
        ' object separate from the one that was saved.
        objNewTemplate.Save()
        Return objNewTemplate.Copy()
    End Function

#Region "Public Interface"


    ''' <summary>
    ''' メニューの有効/無効を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetMenuEnabled() Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction.SetMenuEnabled
        '----サブクラスにてメニュー有効化メソッドを呼び出し
        CMenu.SetMenuEnabled(Me, SelectedFunction(), m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Button state is derived from the current target view and selected function only; no device
    ''' info is passed, unlike SetMenuEnabled.
    ''' </summary>
    Public Sub SetButtonsEnabled() Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction.SetButtonsEnabled
        AbstractMfpView.ButtonsEnabled(GetTargetView, SelectedFunction)
    End Sub
#End Region

#Region "認証設定値チェック"
    '' <summary>
    '' 認証設定値チェック
    '' </summary>
    Private Sub AuthValidator()
    End Sub

#End Region

#Region "ヘルプ表示処理"
    ''' <summary>
    ''' ヘルプ表示処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>タスクパネル-ヘルプメニュー-「ヘルプを表示する」押下時</remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        'v7.1対応
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub
#End Region

    ''' <summary>
    ''' トラックデータの入力形式にパスワードが設定されているか返す
    ''' </summary>
    ''' <returns>設定されていればTrue、設定されていなければFalse</returns>
    ''' <remarks></remarks>
    Public Function IsTrackTypePassword() As Boolean
        ' Delegates entirely to the parameter info helper using the form's current device info.
        Return Me.m_ParameterInfo.IsTrackTypePassword(Me.m_DeviceInfo)
    End Function

    ''' <summary>
    ''' Returns True on the first key whose SysObjectId equals the given ID; an empty target
    ''' collection or no match gives False.
    ''' </summary>
    Public Function IsMyDeviceType(ByVal strSysobjectID As String) As Boolean
        '----プラグイン定義XMLに設定されている機種か確認
        For Each key As Object In Me.m_HeliosRENNEVOPh21MRPlugin.GetTargetDeviceCollection()
            ' Each entry is cast to CDeviceKey, so a collection item of another type throws
            ' InvalidCastException rather than being skipped.
            If CType(key, CDeviceKey).SysObjectId = strSysobjectID Then
                Return True
            End If
        Next

        Return False
    End Function

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' 認証サーバ詳細情報がある場合 EditFlagを0に設定する
    ''' </summary>
    ''' <param name="objDeviceInfo">デバイス情報</param>
    ''' <remarks></remarks>
    Private Sub SetAuthSettingEditFlag(ByVal objDeviceInfo As CDevice)

        ' Starts from the stored flag, so if no server is edited and FunctionLimit is unchanged,
        ' the flag is written back exactly as it was.
        Dim authsettingEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag _
                                        = objDeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag
        Dim bEnvet As Boolean = False

        For Each objAuthSvrList As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo _
                                In objDeviceInfo.DeviceData.Authentication.AuthSetting _
                                          .AuthMode.ServerSetting.AuthenticationServerInfoList
            '認証サーバー情報に変更があれば、認証サーバ詳細情報のEditFlagを0（共通設定反映）に設定する
            If objAuthSvrList.IsEdited AndAlso Not bEnvet Then
                ' Only the first edited server resets the flag to None; bEnvet stops re-entry and
                ' also suppresses the FunctionLimit check after the loop.
                authsettingEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None
                bEnvet = True
            End If

            ' This runs for every server regardless of bEnvet: None and Added servers are marked
            ' as entry info, Deleted ones are unmarked, and Modified ones keep whatever
            ' IsEntryInfo they had.
            Select Case objAuthSvrList.EditFlag
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Added
                    objAuthSvrList.IsEntryInfo = True
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modified
                    '無処理
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Deleted
                    objAuthSvrList.IsEntryInfo = False
            End Select
        Next

        ' When no server was edited, a FunctionLimit that no longer equals the one in
        ' DeviceDataB02 still forces the flag to None.
        If Not bEnvet AndAlso Not objDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit _
               .Equals(objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit) Then
            authsettingEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None
        End If

        ' The flag is written once at the end, so the loop and the FunctionLimit check only decide
        ' the value.
        objDeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = authsettingEditFlag

    End Sub

    ''' <summary>
    ''' VLAN認証サーバ詳細情報がある場合 EditFlagを0に設定する
    ''' </summary>
    ''' <param name="objDeviceInfo">デバイス情報</param>
    ''' <remarks></remarks>
    Private Sub SetAuthSettingEditFlagVLAN(ByVal objDeviceInfo As CDevice)

        ' Same logic as SetAuthSettingEditFlag, applied to DeviceDataVLAN and compared against
        ' DeviceDataB02VLAN.
        Dim authsettingEditFlag As DataObjectV719.Device.Common.CEnumDefine.EEditFlag _
                                        = objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag
        Dim bEnvet As Boolean = False

        For Each objAuthSvrList As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo _
                                In objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting _
                                          .AuthMode.ServerSetting.AuthenticationServerInfoList
            '認証サーバー情報に変更があれば、認証サーバ詳細情報のEditFlagを0（共通設定反映）に設定する
            If objAuthSvrList.IsEdited AndAlso Not bEnvet Then
                authsettingEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None
                bEnvet = True
            End If

            Select Case objAuthSvrList.EditFlag
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Added
                    objAuthSvrList.IsEntryInfo = True
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modified
                    '無処理
                Case DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Deleted
                    objAuthSvrList.IsEntryInfo = False
            End Select
        Next

        If Not bEnvet AndAlso Not objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit _
               .Equals(objDeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit) Then
            authsettingEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None
        End If

        objDeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = authsettingEditFlag

    End Sub

    ''' <summary>
    ''' 全てのユーザー情報から値を取得し、読み取ったカードIDがユーザー情報のどれかと一致すればカード認証情報に自動設定する
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub mnuFileImportFromICCardFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ''''
        '' ローカル変数の宣言
        ''''

        Dim cardType As String = ""   ' 現在のカード認証情報の種類
        ' Every matched user is given this fixed method, whatever method it had before.
        Dim authenticationMethod As String = "CardAuth"   ' 認証方式 カード認証で固定

        Dim intListType As Integer  ' 読み取り対象の種類
        Dim i As Integer

        '1.カード種別の判定
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count = 1 Then
            ' With exactly one enabled card type no dialog is shown. With none, cardType stays
            ' empty and falls to the Case Else below.
            cardType = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList _
                        .Item(0).CardType
        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count > 1 Then
            'カード種別選択画面を表示
            Using myFSelectCardId As New FSelectCardId( _
                         m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList)
            ' Cancelling the selection dialog ends the import before any data is read or changed.
            If myFSelectCardId.ShowDialog() = DialogResult.OK Then
                Select Case myFSelectCardId.CardType
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Felica
                        cardType = "Felica"
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Mifare
                        cardType = "Mifare"
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Hid
                        cardType = "Hid"
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.HidIClass
                        cardType = "HidIClass"
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.FcfCampus
                        cardType = "FcfCampus"
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.FcfGeneral
                        cardType = "FcfGeneral"
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Ssfc
                        cardType = "Ssfc"
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.FelicaPrivate
                        cardType = "FelicaPrivate"
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Multi
                        ' Multi maps to "Multiple", not "Multi"; the Select below tests for
                        ' "Multiple".
                        cardType = "Multiple"
                        '' NFCカード対応
                    Case DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Constant.Fixed.ECardType.Android
                        cardType = "Android"
                End Select
            Else
                Exit Sub
            End If
            End Using
        End If

        '2. カード種別により、読取対象の種類を設定
        Select Case cardType
            ' Maps the card type string to the list-type flags passed to the wizard, e.g.
            ' "FcfCampus" gives &H100 Or &H10 = &H110 (272).
            Case "Felica"
                intListType = &H8 ' Felica
            Case "Mifare"
                intListType = &H4 ' MIFARE
            Case "Hid", "HidIClass"
                intListType = &H10 ' HID
            Case "FcfCampus", "FcfGeneral", "Ssfc"
                intListType = &H100 Or &H10 ' ＳＦＣ（FOMA対応、「HID」）
            Case "FelicaPrivate"
                intListType = &H10 ' Felica(FOMA対応)
            Case "Multiple"
                ' Integer.MaxValue sets every bit except the sign bit, so all individual flags
                ' above are included.
                intListType = Integer.MaxValue
            Case "Android"
                intListType = &H10 ' NFCカード
            ' No dialog branch produces this string; it can only arrive from the single enabled
            ' card type's CardType.
            Case "ExtraCardType_117"
                ' 拡張カード番号
                intListType = &H100 ' ＳＦＣ（FOMA対応）
            ' Includes the empty string left when no card type is enabled.
            Case Else
                ' カード情報なし
                intListType = &H200 ' なし
        End Select
        '3.ユーザー認証情報取得
        Dim objUserAuthInfo As New Hashtable
        ' Only users flagged Added, NoChange or Modified are passed to the wizard; Deleted or
        ' Editing users are left out.
        For Each objUser As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo In _
                m_DeviceInfo.DeviceData.Authentication.UserCollection
            If objUser.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Added _
                OrElse objUser.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoChange _
                OrElse objUser.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modified Then
                ' Keyed by user name, so a later user with the same name overwrites the earlier
                ' entry; a null name is skipped but an empty one is kept.
                If objUser.AuthUserSetting.UserName IsNot Nothing Then objUserAuthInfo(objUser.AuthUserSetting.UserName) = objUser.UserAuthData.AuthData
            End If
        Next

        ' Sized Count by 2, one row per distinct name: column 0 the name, column 1 the card data.
        ' With no users the first bound is -1, giving an empty array.
        Dim prevInfoArray(objUserAuthInfo.Count - 1, 1) As String

        Dim pos As Integer = 0

        ' Hashtable key order is not defined, so the row order given to the wizard is not the
        ' collection order.
        For Each un As String In objUserAuthInfo.Keys
            prevInfoArray(pos, 0) = (CType(un, String))
            ' Card data is uppercased before it reaches the wizard; a null AuthData becomes an
            ' empty string through Convert.ToString.
            prevInfoArray(pos, 1) = Convert.ToString(objUserAuthInfo.Item(un)).ToUpper()
            pos += 1
        Next
        '4.ICカード情報読込画面の呼び出し
        Dim myFICCardFileImportControl As New DRADEVIO.bt.psa.v3.Library.ICCardImportLib.CWizardControl(prevInfoArray, intListType)
        ' Execute runs the import wizard; its outcome is read only afterwards through
        ' GetResultArray.
        myFICCardFileImportControl.Execute()


        ''''
        '' ICカード情報取込をしていない場合リターンする
        ''''

        Dim icCardInfoArray(,) As String
        ' Unlike prevInfoArray, this result is indexed field first: row 0 holds the value matched
        ' against user names, row 1 the data to store, and each column is one record.
        icCardInfoArray = myFICCardFileImportControl.GetResultArray()


        ' Nothing means no import happened, so the user data stays untouched and no message is
        ' shown.
        If icCardInfoArray Is Nothing Then
            ' ICカード情報の取込をしていない場合処理を抜ける
            Exit Sub
        End If


        ''''
        '' ユーザー認証情報から「ユーザー名」キーの情報を取得する
        ''''

        Dim userNameKeyData As New Hashtable
        ' Maps user name to collection index using the same three edit flags as above but also
        ' skipping empty names; for duplicate names the last index wins, so only that user can be
        ' updated.
        For i = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
            If m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Added _
                OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoChange _
                OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modified Then
                Dim userName As String = _
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(i).AuthUserSetting.UserName

                '「ユーザー名」が設定している場合
                If Not userName Is Nothing AndAlso Not "".Equals(userName) Then
                    ' キーが重複する可能性があるため、後勝ちの実装にする
                    userNameKeyData.Item(userName) = CType(i, Object)
                End If
            End If
        Next


        ''''
        '' ICカード情報一覧からデータ項目数分だけ以下のことを行う
        ''''
        Dim cardIdData As String    ' カードID
        Dim deviceUserIdData As String  ' ユーザーID
        Dim dataIndex As Integer    ' データのインデックス
        Dim editedDataCount As Integer = 0 ' 反映したデータ数
        Dim errorMessage As String = "" ' 整合性チェックのメッセージ

        ' GetUpperBound(1) walks the records (columns), e.g. a 2 by 3 result gives i = 0, 1, 2.
        For i = 0 To icCardInfoArray.GetUpperBound(1)

            ' ユーザー名、カードIDの取得
            cardIdData = icCardInfoArray(0, i)

            ' デバイスユーザーIDはICカード情報一覧の２番目に格納されているため設定
            deviceUserIdData = icCardInfoArray(1, i)


            '''
            ' ユーザー認証情報の一致するユーザー名が存在する場合
            '''
            If Not userNameKeyData.ContainsKey(cardIdData) = False Then

                ' データのインデックスを取得
                dataIndex = Convert.ToInt32(userNameKeyData.Item(cardIdData))

                ''''
                '' 既存のデータを書き換える
                ''''
                ' カード認証情報を設定
                m_DeviceInfo.DeviceData.Authentication.UserCollection(dataIndex).UserAuthData.AuthData = deviceUserIdData

                ' 認証方式、カードタイプを設定
                m_DeviceInfo.DeviceData.Authentication.UserCollection(dataIndex).UserAuthData.CardType = cardType
                ' All three fields are overwritten before any validation, so a user that then
                ' fails validation still keeps the imported values.
                m_DeviceInfo.DeviceData.Authentication.UserCollection(dataIndex).UserAuthData.DeviceAuthMethod = authenticationMethod

                '' 編集フラグを変える前にユーザーの整合性チェックを行う
                Dim userinfo As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CUserInfo = m_DeviceInfo.DeviceData.Authentication.UserCollection(dataIndex)
                ' The validator runs only after AuthData, CardType and DeviceAuthMethod are all
                ' written, so it checks the new values. A failing user becomes Editing. A passing
                ' user stays Added if it was Added and otherwise becomes NoChange.
                If Not DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CUser.Validator(userinfo, _
                                   m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                   m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                   dataIndex, _
                                   m_DeviceInfo.DeviceData.Authentication.UserCollection, _
                                   m_DeviceInfo.DeviceData.Authentication.TrackCollection, _
                                   DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CUser.IsVisibleTrackSetting(m_DeviceInfo), _
                                   errorMessage, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then

                    ' チェックしたデータがおかしかった場合、編集状態を「編集」状態（５:編集）にする
                    m_DeviceInfo.DeviceData.Authentication.UserCollection(dataIndex).EditFlag _
                        = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Editing

                Else
                    '' チェックしたデータが正常値だった場合

                    ' １の場合、それは残す。それ以外の場合、編集状態を「変更なし」状態（０:変更なし）にする
                    If Not m_DeviceInfo.DeviceData.Authentication.UserCollection(dataIndex).EditFlag = _
                            DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Added Then
                        ' Added is kept so a user not yet on the device is still treated as new;
                        ' Modified and NoChange both end as NoChange.
                        m_DeviceInfo.DeviceData.Authentication.UserCollection(dataIndex).EditFlag _
                                        = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NoChange

                    End If
                End If
                ' Counted whether or not validation passed, and once per matching record, so two
                ' records with the same name count twice while only the last one's data remains.
                editedDataCount += 1
            End If

        Next

        ' The view and tree are refreshed only if at least one user was written; otherwise only
        ' the not-matched error is shown.
        If editedDataCount > 0 Then

            ' ユーザー一覧の更新
            AbstractMfpView.ListViewUser(GetTargetView())
            ' Refreshes the tree from the updated device info after the user list view has been
            ' rebuilt.
            Me.m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

            '反映したユーザー数を通知
            Me.m_MessageBox.ShowConfirmMessage("Message_ICCardFileImport_UpdateCount", editedDataCount)

        Else
            ' インポートしたカード情報に一致するユーザーがいない場合、警告をする
            Me.m_MessageBox.ShowErrorMsg("Message_ICCardFileImport_NotMatch", "")

        End If

    End Sub

End Class
End Namespace
