' Shared helpers for the user-authentication settings screen, each working only on the objects
' passed in and keeping no state between calls. Edited and error checks forward to the setting
' object unchanged. Validator runs Validater's input rules first and calls SecurityValidator only
' when they pass, marking the setting as edited and in error if the security rules fail. Combo
' lists pair a fixed value string with text from CResource.GetResource, in the order the items are
' added. UpdateAuthSettingForHdd rescales the assigned user count for a device without a disk, and
' DoChangeAuthSetting compares a target setting with the original section by section.
Imports System.String
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.healthCheck
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo
Imports DataAuthSetting = DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting


Namespace Utility
''' <summary>
''' Holds only Shared members and no fields, so callers use it without creating an instance. It has
''' the same name as the data class imported under the alias DataAuthSetting, which is why the
''' parameters use that alias.
''' </summary>
Public Class CAuthSetting

#Region "DetailInfo表示用　関数"
#Region "【判定】Edited or Error"
    '/************************************************************************************************/
    '/* Chk_Edited関数 ユーザー認証構成                                                               */
    '/************************************************************************************************/
    Public Shared Function IsEdited(ByVal objAuthSetting As DataAuthSetting) As Boolean
        ' Returns the edited state held by the setting object unchanged. Passing Nothing raises
        ' NullReferenceException here, as in every wrapper of this region, because the member is
        ' read directly.
        Return objAuthSetting.IsEdited
    End Function

    '/************************************************************************************************/
    '/* Chk_Error関数 ユーザー認証構成                                                               */
    '/************************************************************************************************/
    Public Shared Function IsError(ByVal objAuthSetting As DataAuthSetting) As Boolean
        ' Mirrors IsEdited for the error state, so a screen can ask for both flags through this
        ' class without touching the data object itself.
        Return objAuthSetting.IsError
    End Function

    '/************************************************************************************************/
    '/* Chk_Edited関数 サービス設定サーバー詳細設定値(Default)                                       */
    '/************************************************************************************************/
    Public Shared Function IsDetailEdited(ByVal objServerSetting As DataAuthSetting) As Boolean
        ' Asks the data object about its server detail part alone. How that part is judged is left
        ' to IsServerDetailEdited; this wrapper adds nothing to the result.
        Return objServerSetting.IsServerDetailEdited()

    End Function

    '/************************************************************************************************/
    '/* Chk_Error関数 サービス設定サーバー詳細設定値(Default)                                       */
    '/************************************************************************************************/
    Public Shared Function IsDetailError(ByVal objServerSetting As DataAuthSetting) As Boolean
        ' Error counterpart of IsDetailEdited, forwarded unchanged to IsServerDetailError on the
        ' same object.
        Return objServerSetting.IsServerDetailError()
    End Function

    '/************************************************************************************************/
    '/* Chk_Edited関数 サービス設定サーバーChk_up/Down設定                                            */
    '/************************************************************************************************/
    Public Shared Function IsDownEdited(ByVal objServerSetting As DataAuthSetting) As Boolean
        ' Forwards to IsServerDownEdited. Together with IsDownError it covers the server up/down
        ' settings in the same way the Detail pair covers the detail values.
        Return objServerSetting.IsServerDownEdited()
    End Function

    '/************************************************************************************************/
    '/* Chk_Error関数 サービス設定サーバーChk_up/Down設定                                            */
    '/************************************************************************************************/
    Public Shared Function IsDownError(ByVal objServerSetting As DataAuthSetting) As Boolean
        ' Returns IsServerDownError as it is, with no extra checks in this class.
        Return objServerSetting.IsServerDownError()
    End Function

    ''' <summary>
    ''' The parameter is named objAuthMode, but it is the whole DataAuthSetting, and the
    ''' extension-server error state is read from it directly.
    ''' </summary>
    Public Shared Function IsExtensionServerError(ByVal objAuthMode As DataAuthSetting) As Boolean
        Return objAuthMode.IsExtensionServerError()
    End Function

    Public Shared Function IsExtensionServerEdited(ByVal objAuthMode As DataAuthSetting) As Boolean
        ' Paired with IsExtensionServerError. It reads the edited property of the same object, so
        ' a screen section can poll both together.
        Return objAuthMode.IsExtensionServerEdited
    End Function

    '/************************************************************************************************/
    '/* チェック処理（エラー有無）　ジョブ実行                                     */
    '/************************************************************************************************/
    Public Shared Function IsJobExecutionError(ByVal objAuthMode As DataAuthSetting) As Boolean
        ' The job execution error state is delegated to the setting object; this class does no
        ' validation of its own here.
        Return objAuthMode.IsJobExecutionError()
    End Function

    '/************************************************************************************************/
    '/* チェック処理（編集有無）　ジョブ実行                                       */
    '/************************************************************************************************/
    Public Shared Function IsJobExecutionEdited(ByVal objAuthMode As DataAuthSetting) As Boolean
        ' Edited counterpart of IsJobExecutionError, read from the same DataAuthSetting.
        Return objAuthMode.IsJobExecutionEdited
    End Function
#End Region
#Region "【判定】UserAuth and Track"

    '/************************************************************************************************/
    '/* 【判定】UserAuth and Track                                                                    */
    '/* 引数   ： CAuthSetting                                                                        */
    '/* 戻り値 ： Boolean　True:UserAuth and Track/False:not UserAuth and Track                       */
    '/************************************************************************************************/
    Public Shared Function IsUserAuthAndTrack(ByVal objAuthSetting As DataAuthSetting) As Boolean

        ' Only the AuthUserAndTrack simple mode gives True. AuthOff, AuthUserOnly, AuthTrackOnly
        ' and any other value fall through to False.
        If objAuthSetting.SimpleAuthenticateMode = DataAuthSetting.EAuthModeSimple.AuthUserAndTrack Then
            Return True
        End If
        Return False

    End Function
#Region "【判定】DeviceAndExtServer or not "

    '/************************************************************************************************/
    '/* 【判定】AuthTypeがDeviceAndExtServerかどうか調べる                                                            */
    '/* 引数   ： CAuthMode                                                                            */
    '/* 戻り値 ： Boolean　True:DeviceAndExtServer/False other                                               */
    '/************************************************************************************************/
    Public Shared Function IsDevAndExtServer(ByVal objAuthSetting As CAuthMode) As Boolean

        ' Compares AuthType with the literal text, so Device, Server or DeviceAndServer all give
        ' False. The same literal decides the lists built by GetAuthTypeItemList and
        ' GetDefaultAuthTypeItemList, so all three must use the same spelling.
        If objAuthSetting.AuthType = "DeviceAndExtServer" Then
            Return True
        End If
        ' Any AuthType other than the exact literal ends here.
        Return False

    End Function
#End Region
#End Region
#End Region

    ''' <summary>
    ''' Runs two checks in a fixed order and stops at the first failure: input rules through
    ''' Validater, then security-mode rules through SecurityValidator. An input failure fills
    ''' strErrorResource and leaves the security lists and the edit flag as they were. A security
    ''' failure leaves strErrorResource empty, fills the two ByRef lists and marks the setting as
    ''' edited and in error. True means both checks passed. objSupportFunction decides whether IP
    ''' filter settings are allowed during input validation.
    ''' </summary>
    Public Shared Function Validator(ByVal objAuthSetting As DataAuthSetting, _
                                     ByVal objSecurity As CSecurity, _
                                     ByRef strErrorResource As String, _
                                     ByRef strSecurityErrorResourceList() As String, _
                                     ByRef objSecurityErrorItemList() As AUTH_SETTING, _
                                     ByVal objSupportFunction As CSupportFunction) _
                                     As Boolean
        ' Cleared first so that a caller reusing the variable never sees an old message after a
        ' pass or after a failure that is only a security failure.
        strErrorResource = ""

        '入力チェック
        If Not Validater.Execute(objAuthSetting, objSupportFunction.IsAllowIPFilterSetting) Then
            ' The status and format pattern left on Validater by the failed Execute call are
            ' turned into the resource handed back to the caller.
            strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
            Return False
        End If

        'セキュリティモードチェック
        If Not SecurityValidator(objAuthSetting, objSecurity, strSecurityErrorResourceList, objSecurityErrorItemList) Then
            ' The two EEditFlag values are combined with Or, so the object carries both markers at
            ' once. The input-failure path above returns without touching EditFlag.
            objAuthSetting.EditFlag = CEnumDefine.EEditFlag.Error Or CEnumDefine.EEditFlag.Edit
            Return False
        End If

        ' SecurityValidator writes the ByRef lists only when it finds a violation, so on this path
        ' they keep whatever the caller passed in.
        Return True

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                                      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No. ･概要                                                                 */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 08/02/22 VS08070337 ・新規作成                                                                */
    '/************************************************************************************************/
    Public Shared Function GetFunctionTrueFalseBlackItemList() As System.Collections.ArrayList

        ' Each item pairs the stored value with its display text. The values are
        ' Boolean.TrueString, the literal BlackOnly and Boolean.FalseString, so they read True,
        ' BlackOnly and False, in that display order.
        Dim objListItemList As New ArrayList

        objListItemList.Add(New CComboBoxListItem(Boolean.TrueString, Library.CResource.GetResource("CommonFuncTFBCombo_True", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("BlackOnly", Library.CResource.GetResource("CommonFuncTFBCombo_BlackOnly", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem(Boolean.FalseString, Library.CResource.GetResource("CommonFuncTFBCombo_False", String.Empty, String.Empty)))

        ' A new ArrayList is built on every call, so a caller that changes the returned list does
        ' not affect later calls. The other list builders below work the same way.
        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                                      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                                        */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 13/06/06 DM2F_ALL                                                                           */
    '/************************************************************************************************/
    Public Shared Function GetLimitActionItemList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' The three limit actions are stored as Passing, NoPassing and Delete. Their text comes
        ' from the LimitAction_ resource keys ending in the same word.
        objListItemList.Add(New CComboBoxListItem("Passing", Library.CResource.GetResource("LimitAction_Passing", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("NoPassing", Library.CResource.GetResource("LimitAction_NoPassing", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("Delete", Library.CResource.GetResource("LimitAction_Delete", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                          　　　      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/

    Public Shared Function GetJobExecutionBalanceZeroList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' There are two choices for job execution when the balance is zero: AllJobRestrict first,
        ' then FreeJobPermit. Each takes its text from the NoBalanceJobExecution_ resource of the
        ' same name.
        objListItemList.Add(New CComboBoxListItem("AllJobRestrict", Library.CResource.GetResource("NoBalanceJobExecution_AllJobRestrict", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("FreeJobPermit", Library.CResource.GetResource("NoBalanceJobExecution_FreeJobPermit", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                                      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                                        */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 06/11/28 VS06110327 ・新規作成                                                                */
    '/************************************************************************************************/
    Public Shared Function GetAuthTypeItemList(ByVal objAuthSetting As CAuthMode) As System.Collections.ArrayList

        Dim objListItemList As New ArrayList()

        ' When the current AuthType is DeviceAndExtServer, the list holds only that one entry, so
        ' the combo offers no other type. Otherwise it offers Device, Server and DeviceAndServer
        ' and never DeviceAndExtServer. For example, an AuthType of Server yields three items, and
        ' DeviceAndExtServer cannot be picked from them.
        If objAuthSetting.AuthType = "DeviceAndExtServer" Then
            objListItemList.Add(New CComboBoxListItem("DeviceAndExtServer", Library.CResource.GetResource("AuthType_DeviceAndExtServer", String.Empty, String.Empty)))
        Else
            objListItemList.Add(New CComboBoxListItem("Device", Library.CResource.GetResource("AuthType_Device", String.Empty, String.Empty)))
            objListItemList.Add(New CComboBoxListItem("Server", Library.CResource.GetResource("AuthType_Server", String.Empty, String.Empty)))
            objListItemList.Add(New CComboBoxListItem("DeviceAndServer", Library.CResource.GetResource("AuthType_DeviceAndServer", String.Empty, String.Empty)))
        End If

        ' The list holds either one item or three, depending on AuthType.
        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                                      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                                        */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 06/11/28 VS06110327 ・新規作成                                                                */
    '/************************************************************************************************/
    Public Shared Function GetServerTypeItemList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList()

        ' ActiveDirectory is added before Ntlm, so it is the first entry shown.
        objListItemList.Add(New CComboBoxListItem("ActiveDirectory", Library.CResource.GetResource("ServerType_ActiveDirectory", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("Ntlm", Library.CResource.GetResource("ServerType_Ntlm", String.Empty, String.Empty)))

        Return objListItemList

    End Function


    '/************************************************************************************************/
    '/* 【関数】SecurityChk関数（セキュリティ設定状態のチェック）                                     */
    '/************************************************************************************************/
    '/* 引数   ： CAuthSetting            ･･･ Setting Data                                           */
    '/*            CSecurity              ･･･ Security Data                                           */
    '/* 戻り値 ： True ･･･ OK                                                                         */
    '/*           False ･･･ NG                                                                        */
    '/************************************************************************************************/
    '/* 修正日      C/R No.                                                                           */
    '/* -------- ---------- --------------------------------------------------------------------      */
    '/* 08/08/27 VS08080273                                                                           */
    '/************************************************************************************************/
    Public Shared Function SecurityValidator(ByVal objAuthSetting As DataAuthSetting, _
                                             ByVal objSecurity As CSecurity, _
                                             ByRef strErrorResource() As String,
                                             ByRef objErrorItem() As AUTH_SETTING) _
                                             As Boolean

        ' The rules are enforced only when the security level is high. Otherwise the check passes
        ' at once, and both ByRef arrays are returned exactly as the caller passed them.
        If Not objSecurity.IsSerurityLevelHigh Then
            Return True
        End If

        ' ErrorCount is both the number of violations found so far and the index of the next free
        ' slot in both arrays.
        Dim ErrorCount As Integer = 0

        'CommonMode
        If objAuthSetting.CommonMode.IsNoAuthPrintOn Then
            ' ReDim Preserve grows the array to ErrorCount + 1 elements and keeps the earlier
            ' entries. Both arrays are grown together, so index i in objErrorItem and in
            ' strErrorResource always describes the same violation. With no-auth print, the user
            ' list and public user all on, the arrays end with three elements in that order.
            ReDim Preserve objErrorItem(ErrorCount)
            ReDim Preserve strErrorResource(ErrorCount)
            objErrorItem(ErrorCount) = AUTH_SETTING.CommonMode_NoAuthPrintOn
            ' A fixed Error_SecurityMode_ string is stored beside the matching AUTH_SETTING item
            ' rather than a composed message.
            strErrorResource(ErrorCount) = "Error_SecurityMode_BanNoAuthPrint"
            ErrorCount += 1
        End If

        'AuthMode
        If objAuthSetting.AuthMode.IsListOn Then
            ReDim Preserve objErrorItem(ErrorCount)
            ReDim Preserve strErrorResource(ErrorCount)
            objErrorItem(ErrorCount) = AUTH_SETTING.AuthMode_ListOn
            strErrorResource(ErrorCount) = "Error_SecurityMode_BanUserListOn"
            ErrorCount += 1
        End If

        'PublicUser
        If objAuthSetting.AuthMode.IsPublicUser Then
            ReDim Preserve objErrorItem(ErrorCount)
            ReDim Preserve strErrorResource(ErrorCount)
            objErrorItem(ErrorCount) = AUTH_SETTING.AuthMode_PublicUser
            strErrorResource(ErrorCount) = "Error_SecurityMode_BanPublicUser"
            ErrorCount += 1
        End If

        'PrintEasyAuthentication
        If objAuthSetting.PrintEasyAuthentication.IsEnable Then
            ReDim Preserve objErrorItem(ErrorCount)
            ReDim Preserve strErrorResource(ErrorCount)
            objErrorItem(ErrorCount) = AUTH_SETTING.AuthMode_PrintEasyAuthenticationEnable
            strErrorResource(ErrorCount) = "Error_SecurityMode_BanPrintEasyAuthentication"
            ErrorCount += 1
        End If

        ' Any collected violation makes the whole check fail. The arrays then hold exactly
        ' ErrorCount elements, because each ReDim sized them to the running count.
        If ErrorCount > 0 Then
            Return False
        End If

        Return True

    End Function

    '/************************************************************************************************/
    '/* NtlmDomainを大文字に変換する                                                                  */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                                        */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 08/02/22 VS08070337 ・新規作成                                                                */
    '/************************************************************************************************/
    Public Shared Sub UpdateSmbData(ByVal oAuthSetting As DataAuthSetting)

        ' The With block rewrites ServerSetting.NtlmDomain with the result of
        ' CStringUtil.ConvertToUpper. No other field is touched and nothing is returned.
        Dim oAuthMode As CAuthMode = oAuthSetting.AuthMode

        With oAuthMode
            .ServerSetting.NtlmDomain = CStringUtil.ConvertToUpper(.ServerSetting.NtlmDomain)
        End With

    End Sub

    Public Shared Function IsEditedServerSetting(ByVal objServerSetting As CServerSetting) As Boolean

        ' Or is used rather than OrElse, so both properties are always read. The server setting
        ' counts as edited when the server list is edited or the function limits are modified.
        Return objServerSetting.AuthenticationServerInfoList.IsEdited Or objServerSetting.FunctionLimit.IsModified

    End Function

    Public Shared Function IsErrorServerSetting(ByVal objServerSetting As CServerSetting) As Boolean

        ' Only the authentication server list is consulted for errors. FunctionLimit feeds
        ' IsEditedServerSetting but not this check.
        Return objServerSetting.AuthenticationServerInfoList.IsError

    End Function

    Public Shared Function DoChangeAuthSetting(ByVal objTargetAuthSetting As DataAuthSetting, ByVal objOriginalAuthSetting As DataAuthSetting) As Boolean
        ' Compares the target with the original section by section using Equals and returns True
        ' at the first difference, so later sections are not inspected once one differs.
        If Not objTargetAuthSetting.CommonMode.Equals(objOriginalAuthSetting.CommonMode) Then
            Return True
        End If
        If Not objTargetAuthSetting.AuthMode.Equals(objOriginalAuthSetting.AuthMode) Then
            Return True
        End If
        If Not objTargetAuthSetting.TrackMode.Equals(objOriginalAuthSetting.TrackMode) Then
            Return True
        End If
        If Not objTargetAuthSetting.UserAndTrack.Equals(objOriginalAuthSetting.UserAndTrack) Then
            Return True
        End If
        If Not objTargetAuthSetting.AuthAndPrintSetting.Equals(objOriginalAuthSetting.AuthAndPrintSetting) Then
            Return True
        End If
        ' PublicUserSetting counts only while the target has public user on. When it is off, any
        ' difference in that section is ignored.
        If objTargetAuthSetting.AuthMode.IsPublicUser AndAlso Not objTargetAuthSetting.PublicUserSetting.Equals(objOriginalAuthSetting.PublicUserSetting) Then
            Return True
        End If
        ' Only the IsEnable flag of PrintEasyAuthentication is compared, so other changes inside
        ' that section do not count as a change here.
        If Not objTargetAuthSetting.PrintEasyAuthentication.IsEnable.Equals(objOriginalAuthSetting.PrintEasyAuthentication.IsEnable) Then
            Return True
        End If

        ' Reached only when every compared section matched.
        Return False

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                          　　　      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                              　           */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 15/06/29   　　　　 ・新規作成                                                                */
    '/************************************************************************************************/

    Public Shared Function GetUserAndTrackColorManageItemList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' Color is listed before Black. The values are the plain words, and the text comes from
        ' ColorManageColor and ColorManageBlack.
        objListItemList.Add(New CComboBoxListItem("Color", Library.CResource.GetResource("ColorManageColor", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("Black", Library.CResource.GetResource("ColorManageBlack", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* 【関数】比較したデータをあわせる関数                                                         */
    '/************************************************************************************************/
    '/* 引数	  : CAuthentication　旧設定情報                                                           */
    '/*	     HDD搭載フラグ                               	                     	             */
    '/*             Trueの場合はHDD搭載、Falseの場合はHDD未搭載を表す。                              */
    '/*                                                                                              */
    '/* 戻り値	: なし                                                                                */
    '/************************************************************************************************/
    '/* 修正日      C/R No.                                                                           */
    '/* -------- ---------- --------------------------------------------------------------------      */
    '/* 07/07/04 VS07062085 ・新規作成                                                                */
    '/************************************************************************************************/
    Public Shared Sub UpdateAuthSettingForHdd(ByVal objAuthentication As CAuthentication, ByVal bHddInstalled As Boolean)

        '※割り当て人数の補正
        ' GM1.0で設定なしの場合はあらかじめCAuthMode内で0が設定されているため
        ' 数値にならない場合は処理をスルーする
        If Not bHddInstalled Then
            ' Without a disk, the method goes on only when AssignedAuthUser parses as an Integer.
            ' The parsed value is thrown away and serves purely as a numeric test, so a Nothing or
            ' non-numeric count leaves the whole setting untouched, including the mode adjustments
            ' further down.
            Try
                Integer.Parse(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)
            Catch
                ' The bare Catch takes any exception that Integer.Parse raises, format and
                ' overflow alike, and leaves the method with nothing changed.
                Exit Sub
            End Try
        Else
            ' With a disk installed, the stored count stays as it is. Past this If, the steps
            ' depend on SimpleAuthenticateMode. AuthUserAndTrack rescales the count, AuthOff later
            ' copies the MaxEntry text in, and AuthUserOnly or AuthTrackOnly set it to 0. These
            ' modes exclude each other, so a rescaled count is never overwritten, and any other
            ' mode keeps the count as parsed.
            Exit Sub
        End If

        'SimpleAuth:User And Track
        If objAuthentication.AuthSetting.SimpleAuthenticateMode = DataAuthSetting.EAuthModeSimple.AuthUserAndTrack Then

            'USER And TRACK情報登録数をHDD未搭載時の最大容使用量に合わせる。
            '割り当て人数の補正
            objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = _
                Convert.ToInt32((Integer.Parse _
                        (objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) / 10 + 0.05)).ToString()
            ' The count was just divided by ten with /, which yields a Double, and 0.05 was added
            ' before Convert.ToInt32 rounded it. An integer divided by ten has at most one
            ' decimal, so the sum never ends in exactly .5, and a count ending in 5 rounds up. For
            ' example, 25 becomes 2.55 and then 3, 24 becomes 2.45 and then 2, and 1000 becomes
            ' 100. The MaxEntry text then picks the clamping rule below.
            If objAuthentication.AuthCapability.MaxEntry.Equals("100") Then '100
                ' With a capacity of 100, the ends of the range are moved inward. A raw 4 gives
                ' 0.45, rounds to 0 and is raised to 1. A raw 1000 gives 100 and is lowered to 99.
                ' Any other value is kept.
                If "0".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then '0
                    objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "1" '1
                ElseIf "100".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then '100
                    objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "99" '99
                End If
            ElseIf objAuthentication.AuthCapability.MaxEntry.Equals("50") Then  '50
                ' The same rule applies for a capacity of 50. Only the exact values 0 and 50 are
                ' changed, to 1 and 49; every other scaled value is kept as it is.
                If "0".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then '0

                    objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "1" '1

                ElseIf "50".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then '50

                    objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "49" '49

                End If
            Else
                '変更後の上限を超えている値の場合、下記にて上限を超えない値に変換する

                Dim iOldTotal As Integer = _
                    Integer.Parse(objAuthentication.AuthCapability.MaxEntry)
                ' For any other capacity, the divided count is applied as a percentage of
                ' MaxEntry. These parses sit outside the Try above, so a non-numeric MaxEntry
                ' raises an exception to the caller.
                Dim iCount As Integer = _
                    Integer.Parse(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser)

                ' iOldTotal / 100 is floating-point division, and Convert.ToInt32 rounds half to
                ' even. With MaxEntry 200 and a count of 30, the result is 2 * 30 = 60. With
                ' MaxEntry 150, a count of 5 gives 7.5 and rounds to 8, while a count of 3 gives
                ' 4.5 and rounds to 4.
                Dim lTempCount As Integer = Convert.ToInt32((iOldTotal / 100) * Convert.ToDouble(iCount))

                'USER And TRACK情報登録数をHDD未搭載時の最大容使用量に合わせる。
                objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = _
                    Convert.ToString(Convert.ToInt32(lTempCount))

                'USER And TRACK情報登録数が0または上限の場合の補正処理
                If "0".Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then '0
                    ' After scaling, 0 is raised to 1 and a result equal to MaxEntry is lowered by
                    ' one. For example, MaxEntry 200 with a raw count of 1000 gives 100, then 200,
                    ' then 199. The equality test compares strings, so it matches only when the
                    ' scaled number's text equals MaxEntry exactly.
                    objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "1" '1
                ElseIf objAuthentication.AuthCapability.MaxEntry.Equals(objAuthentication.AuthSetting.AuthMode.AssignedAuthUser) Then '最大値

                    objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = _
                        Convert.ToString(Integer.Parse(objAuthentication.AuthCapability.MaxEntry) - 1)

                End If

            End If
        End If


        'SimpleAuth:Off
        If objAuthentication.AuthSetting.SimpleAuthenticateMode = DataAuthSetting.EAuthModeSimple.AuthOff Then

            'USER And TRACK情報割り当て人数を上限に設定
            objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = objAuthentication.AuthCapability.MaxEntry

        ElseIf objAuthentication.AuthSetting.SimpleAuthenticateMode = DataAuthSetting.EAuthModeSimple.AuthUserOnly OrElse _
               objAuthentication.AuthSetting.SimpleAuthenticateMode = DataAuthSetting.EAuthModeSimple.AuthTrackOnly Then

            'USER And TRACK情報登録数を下限に設定
            objAuthentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
        End If

    End Sub

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                          　　　      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.   ･内容                                              　           */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 15/06/29   　　　　 ・新規作成                                                                */
    '/************************************************************************************************/

    Public Shared Function GetPublicUserJobList() As System.Collections.ArrayList

        ' Print is offered before Store; these two values make up the whole public user job list.
        Dim objListItemList As New ArrayList

        objListItemList.Add(New CComboBoxListItem("Print", Library.CResource.GetResource("PublicUserJob_Print", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("Store", Library.CResource.GetResource("PublicUserJob_Store", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                          　　　      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                                  　           */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 06/11/28 VS06110327 ・All                                                                     */
    '/* 　　　　　         ・Single                                                                  */
    '/************************************************************************************************/

    Public Shared Function GetAuthAndPrintActionList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' All comes first, then Single, each with its text from the AuthAndPrintAction_ resources.
        objListItemList.Add(New CComboBoxListItem("All", Library.CResource.GetResource("AuthAndPrintAction_All", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("Single", Library.CResource.GetResource("AuthAndPrintAction_Single", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                          　　　      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                            　                 */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 16/06/20 VM4F_ADDR_104 ・Added PrintAndMainDisplay                                           */
    '/* 　　　　　             ・Added MainDisplay                                                     */
    '/************************************************************************************************/

    Public Shared Function GetAuthDefaultActionList(ByVal _PrintAndForceToBasicDisplayEnable As Boolean) As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' PrintAndMainDisplay and MainDisplay are always present, in that order; a third entry
        ' depends on the argument.
        objListItemList.Add(New CComboBoxListItem("PrintAndMainDisplay", Library.CResource.GetResource("AuthAndPrintAction_PrintAndMainDisplay", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("MainDisplay", Library.CResource.GetResource("AuthAndPrintAction_MainDisplay", String.Empty, String.Empty)))
        'ベージック操作画面にしてプリントはRemoveable項目
        If _PrintAndForceToBasicDisplayEnable Then
            ' Added last, and only when _PrintAndForceToBasicDisplayEnable is True, so with False
            ' the list has two entries.
            objListItemList.Add(New CComboBoxListItem("PrintAndForceToBasicDisplay", Library.CResource.GetResource("AuthAndPrintAction_PrintAndForceToBasicDisplay", String.Empty, String.Empty)))
        End If
        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                          　　　      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                         　                 */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 06/11/28 VS06110327 ・新規作成                                                                */
    '/************************************************************************************************/
    Public Shared Function GetAddressManualInputList(ByVal blnMultiEdit As Boolean) As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' In multi-edit mode, an item with an empty value and empty text is inserted first, which
        ' gives the combo a blank entry ahead of On, FaxOnly and Off. Otherwise the list starts at
        ' On.
        If blnMultiEdit Then
            objListItemList.Add(New CComboBoxListItem(String.Empty, String.Empty))
        End If

        ' The On and Off texts reuse the general Permission and Prohibition resources instead of
        ' keys specific to this list.
        objListItemList.Add(New CComboBoxListItem("On", Library.CResource.GetResource("Permission", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("FaxOnly", Library.CResource.GetResource("FaxOnly", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("Off", Library.CResource.GetResource("Prohibition", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                                      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.  ･概要                                                                 */
    '/* -------- ---------- ----------------------------------------------------------------         */
    '/* 06/11/28 VS06110327 ・Device                                                                  */
    '/*          　　　　　 ・ExtentionServer                                                       */
    '/*          　　　　　 ・Server                                                                  */
    '/************************************************************************************************/
    Public Shared Function GetDefaultAuthTypeItemList(ByVal objAuthSetting As CAuthMode) As System.Collections.ArrayList

        Dim objListItemList As New ArrayList()

        ' For DeviceAndExtServer, the second choice is ExtentionServer, spelled that way both as
        ' the value and in its resource key; otherwise the second choice is Server. Device comes
        ' first in both cases and uses the same AuthType_Device text as GetAuthTypeItemList.
        If objAuthSetting.AuthType = "DeviceAndExtServer" Then
            objListItemList.Add(New CComboBoxListItem("Device", Library.CResource.GetResource("AuthType_Device", String.Empty, String.Empty)))
            objListItemList.Add(New CComboBoxListItem("ExtentionServer", Library.CResource.GetResource("DefaultAuthType_ExtentionServer", String.Empty, String.Empty)))
        Else
            objListItemList.Add(New CComboBoxListItem("Device", Library.CResource.GetResource("AuthType_Device", String.Empty, String.Empty)))
            objListItemList.Add(New CComboBoxListItem("Server", Library.CResource.GetResource("AuthType_Server", String.Empty, String.Empty)))
        End If

        ' The list always holds two items, whichever branch ran.
        Return objListItemList

    End Function

    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                                      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.  ･概要                                                                 */
    '/* -------- ---------- ---------------------------------------------------------------         */
    '/* 18/07/18 ADDR-AP_354                                                                     */
    '/************************************************************************************************/
    Public Shared Function GetCloudNotificationItemList(ByVal objAuthSetting As CAuthMode) As System.Collections.ArrayList

        Dim objListItemList As New ArrayList()

        ' On precedes Off, each with its CloudNotification_ text.
        objListItemList.Add(New CComboBoxListItem("On", Library.CResource.GetResource("CloudNotification_On", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("Off", Library.CResource.GetResource("CloudNotification_Off", String.Empty, String.Empty)))

        Return objListItemList

    End Function
    '/************************************************************************************************/
    '/* コンボリスト　　　　　　　　　　　　　　                                                      */
    '/* 戻り値 ： System.Collections.ArrayList  ･･･ Combo用コレクション                               */
    '/************************************************************************************************/
    '/* 適用履歴                                                                                     */
    '/* 修正日      C/R No.                                                                  　          */
    '/* -------- ---------- ---------------------------------------------------------------          */
    '/* 18/02/13 Enable and Disable　　　　　　                                                           */
    '/************************************************************************************************/
    Public Shared Function GetConnectTypeItemList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList()

        ' Enabled and disabled are stored as Boolean.TrueString and Boolean.FalseString, while the
        ' third choice is the literal UserSelect, so a value from this list does not always parse
        ' as a Boolean.
        objListItemList.Add(New CComboBoxListItem(Boolean.TrueString, Library.CResource.GetResource("ConnectEnabled", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem(Boolean.FalseString, Library.CResource.GetResource("ConnectDisabled", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("UserSelect", Library.CResource.GetResource("ConnectUserSelect", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    ''' <summary>
    ''' IdPAuthPrioritySetting Dropdown
    ''' </summary>
    ''' <returns>System.Collections.ArrayList</returns>
    Public Shared Function GetIdPAuthPrioritySettingItemList(ByVal objAuthSetting As CAuthMode) As System.Collections.ArrayList

        Dim objListItemList As New ArrayList()

        ' On is offered before Off for the IdP priority setting.
        objListItemList.Add(New CComboBoxListItem("On", Library.CResource.GetResource("IdPAuthPrioritySetting_On", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("Off", Library.CResource.GetResource("IdPAuthPrioritySetting_Off", String.Empty, String.Empty)))

        Return objListItemList
    End Function


    Public Shared Function GetSelectLimitFunctionLoginItemList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' Here Off is listed first, unlike the other On/Off lists, and is labelled with the
        ' NotDemand resource, while On uses Demand.
        objListItemList.Add(New CComboBoxListItem("Off", Library.CResource.GetResource("NotDemand", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem("On", Library.CResource.GetResource("Demand", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    Public Shared Function GetFunctionPermissionItemList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' The False entry reuses CommonFuncTFBCombo_False, the same text
        ' GetFunctionTrueFalseBlackItemList shows for False, while True takes the Permission text.
        objListItemList.Add(New CComboBoxListItem(Boolean.TrueString, Library.CResource.GetResource("Permission", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem(Boolean.FalseString, Library.CResource.GetResource("CommonFuncTFBCombo_False", String.Empty, String.Empty)))

        Return objListItemList

    End Function

    Public Shared Function GetCacheOperationItemList() As System.Collections.ArrayList

        Dim objListItemList As New ArrayList

        ' True is labelled with DiscardCache and is the first entry; False is labelled with
        ' NotDiscardCache.
        objListItemList.Add(New CComboBoxListItem(Boolean.TrueString, Library.CResource.GetResource("DiscardCache", String.Empty, String.Empty)))
        objListItemList.Add(New CComboBoxListItem(Boolean.FalseString, Library.CResource.GetResource("NotDiscardCache", String.Empty, String.Empty)))

        Return objListItemList

    End Function

End Class
End Namespace
