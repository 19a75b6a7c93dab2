' Edit-state checks for the device settings form, plus lookup of the active view and copying of
' abbreviations to the clipboard. Each Check routine clears its two ByRef flags and asks a helper
' whether the given settings object is in error. Only when it is not does the routine ask whether
' the object was edited, so an invalid object reports blnError alone and never blnEdited.
' CheckAdminApdate is the exception: it copies both flags from m_ParameterInfo unchanged.
' GetTargetView finds a function's position in m_ParameterInfo.FunctionValueArray and uses that
' position to index m_MfpView, so the two must stay in the same order. ClipBoardCopyAbbr packs an
' abbreviation collection, converted into many older data formats, into a CDragData and hands it
' to AddToClipboard.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer
Imports DRADEVIO.bt.psa.v2.DataObject

Namespace GUI.Main

    ''' <summary>MFPへ接続し、情報の表示更新と書き込みを行うForm</summary>
    Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form

#Region "定数定義"
#End Region

#Region "メンバー変数"
        ' <summary>関連するParameterInfo</summary>

        ' <summary>現在表示しているプロパティの配列</summary>
#End Region

#Region "プロパティ"
#End Region

#Region "コンストラクタ"
#End Region

#Region "関数名:CheckAuthSimpleServerGroupServerInfoWriteSetting"
        ''' <summary>
        ''' Reports the state of SimpleServerGroupServerInfoList: on return at most one flag is
        ''' true, because the error branch exits before IsEdited is read. Example: a list with
        ''' IsError True and IsEdited True yields blnError True and blnEdited False.
        ''' </summary>
        Private Sub CheckAuthSimpleServerGroupServerInfoWriteSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            ' Both outputs are cleared first, so a caller that reuses its flag variables from an
            ' earlier check never keeps a stale True, including on the early-exit path.
            blnEdited = False
            blnError = False
            If objAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.IsError = True Then
                blnError = True
                Exit Sub
            Else
                If objAuthSetting.ServerGroupSetting.SimpleServerGroupServerInfoList.IsEdited = True Then
                    blnEdited = True
                End If
            End If
        End Sub

#End Region
#Region "関数名:CheckAuthServerGroupInfoWriteSetting"
        ''' <summary>
        ''' Same error-before-edit rule as the simple server group check, applied to
        ''' ServerGroupInfoList of the same ServerGroupSetting object.
        ''' </summary>
        Private Sub CheckAuthServerGroupInfoWriteSetting(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            If objAuthSetting.ServerGroupSetting.ServerGroupInfoList.IsError = True Then
                blnError = True
                Exit Sub
            Else
                If objAuthSetting.ServerGroupSetting.ServerGroupInfoList.IsEdited = True Then
                    blnEdited = True
                End If
            End If
        End Sub
#End Region
#Region "関数名:CheckAbbrUpdate"
        ''' <summary>
        ''' Utility.CAbbr judges both states for the whole collection at once. An edited but invalid
        ''' collection therefore reports only blnError, because of the Exit Sub below.
        ''' </summary>
        Private Sub CheckAbbrUpdate(ByVal objAbbrCollection As CAbbrCollection, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            If Utility.CAbbr.IsError(objAbbrCollection) = True Then
                blnError = True
                Exit Sub
            End If
            ' Reached only when the collection has no error, so blnEdited True here also means the
            ' collection passed validation.
            If Utility.CAbbr.IsEdited(objAbbrCollection) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckGroupAbbrUpdate"
        ''' <summary>
        ''' Same pattern as CheckAbbrUpdate, but Utility.CGroupAbbr judges the group abbreviation
        ''' collection.
        ''' </summary>
        Private Sub CheckGroupAbbrUpdate(ByVal objGroupAbbrCollection As CGroupAbbrCollection, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            If Utility.CGroupAbbr.IsError(objGroupAbbrCollection) = True Then
                blnError = True
                Exit Sub
            End If
            If Utility.CGroupAbbr.IsEdited(objGroupAbbrCollection) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckProgramKeyUpdate"
        ''' <summary>
        ''' Program keys follow the same rule, judged by Utility.CProgramKey: an error stops the
        ''' check before the edit state is read.
        ''' </summary>
        Private Sub CheckProgramKeyUpdate(ByVal objProgramKeyCollection As CProgramKeyCollection, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            If Utility.CProgramKey.IsError(objProgramKeyCollection) = True Then
                blnError = True
                Exit Sub
            End If
            If Utility.CProgramKey.IsEdited(objProgramKeyCollection) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckPageNameUpdate"
        ''' <summary>
        ''' The page name list is judged by CSubjectContent, the same helper that CheckSubjectUpdate
        ''' and CheckContentUpdate use, through its page-name-specific methods.
        ''' </summary>
        Private Sub CheckPageNameUpdate(ByVal objPageNameSettingCollection As CProgramPageNameList, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            If CSubjectContent.IsPageNameError(objPageNameSettingCollection) = True Then
                blnError = True
                Exit Sub
            End If
            If CSubjectContent.IsPageNameEdited(objPageNameSettingCollection) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckOperationLevelUpdate"
        ''' <summary>機能名:制限項目表示種設定の状態を確認する</summary>
        Private Sub CheckOperationLevelUpdate(ByVal objOperationLevel As COperationLevel, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            ' The operation level object is judged by CAuthProhibitionSetting. As elsewhere, an
            ' error means blnEdited stays False.
            If CAuthProhibitionSetting.IsError(objOperationLevel) = True Then
                blnError = True
                Exit Sub
            End If
            If CAuthProhibitionSetting.IsEdited(objOperationLevel) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名：CheckServerDetailSettingUpdate"
        ''' <summary>機能名:詳細設定の設定状態を確認する</summary>
        Private Sub CheckServerDetailSettingUpdate(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            ' This check passes the whole CAuthSetting to CAuthServerDetailSetting, not one
            ' sub-list, so both states cover whatever that helper reads from the setting.
            If CAuthServerDetailSetting.IsError(objAuthSetting) = True Then
                blnError = True
                Exit Sub
            End If
            If CAuthServerDetailSetting.IsEdited(objAuthSetting) = True Then
                blnEdited = True
            End If
        End Sub

#End Region

#Region "関数名:CheckAuthDataSearchUpdate"
        Private Sub CheckAuthDataSearchUpdate(ByVal objAuthDataSearch As CAuthDataSearch, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            ' The data search object is judged by CAuthLdapServerSetting. Error takes precedence
            ' over edited in the same way.
            If CAuthLdapServerSetting.IsError(objAuthDataSearch) = True Then
                blnError = True
                Exit Sub
            End If
            If CAuthLdapServerSetting.IsEdited(objAuthDataSearch) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckPrintEasyAuthUpdate"
        Private Sub CheckPrintEasyAuthUpdate(ByVal objPrintEasyAuthentication As CPrintEasyAuthentication, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            ' Print easy authentication is judged by Utility.CPrintEasyAuthServerSetting, using
            ' the same clear, error, then edit order.
            If Utility.CPrintEasyAuthServerSetting.IsError(objPrintEasyAuthentication) = True Then
                blnError = True
                Exit Sub
            End If
            If Utility.CPrintEasyAuthServerSetting.IsEdited(objPrintEasyAuthentication) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckSubjectUpdate"
        ''' <summary>機能名:タイトルの更新有無を取得する</summary>
        Private Sub CheckSubjectUpdate(ByVal objSubjectSettingList As CSubjectSettingCollection, ByVal objParmanentSetting As CDevicePermanentSetting, ByVal objOriginalParmanentSetting As CDevicePermanentSetting, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            ' The error state comes from the subject setting list, but the edit state below comes
            ' from a different pair of inputs.
            If CSubjectContent.IsSubjectError(objSubjectSettingList) = True Then
                blnError = True
                Exit Sub
            End If
            ' Edited is decided by comparing the current permanent setting with
            ' objOriginalParmanentSetting, not from objSubjectSettingList. The list and the two
            ' permanent settings must therefore describe the same form state for the flags to
            ' agree.
            If CSubjectContent.IsSubjectEdited(objParmanentSetting, objOriginalParmanentSetting) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckContentUpdate"
        ''' <summary>機能名:内容の更新有無を取得する</summary>
        Private Sub CheckContentUpdate(ByVal objContentSettingList As CContentSettingCollection, ByVal objParmanentSetting As CDevicePermanentSetting, ByVal objOriginalParmanentSetting As CDevicePermanentSetting, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            ' Content errors come from the content setting list, mirroring CheckSubjectUpdate.
            If CSubjectContent.IsContentError(objContentSettingList) = True Then
                blnError = True
                Exit Sub
            End If
            ' As with subjects, the edit state is decided by comparing the current and original
            ' permanent settings through the content-specific helper.
            If CSubjectContent.IsContentEdited(objParmanentSetting, objOriginalParmanentSetting) = True Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckPrefixSuffixUpdate"
        ''' <summary>機能名:タイトル前後付加情報の更新有無を取得する</summary>
        Private Sub CheckPrefixSuffixUpdate(ByVal objPrefixSettingCollection As CPrefixSettingCollection, ByVal objSuffixSettingCollection As CSuffixSettingCollection, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            ' Or, unlike OrElse, evaluates both helpers. The result is an error if either the
            ' prefix or the suffix collection is in error. Example: prefix valid and suffix in
            ' error gives blnError True and blnEdited False.
            If CPrefixSuffix.IsPrefixError(objPrefixSettingCollection) Or _
               CPrefixSuffix.IsSuffixError(objSuffixSettingCollection) Then
                blnError = True
                Exit Sub
            End If
            ' Edited if either collection changed. Example: only the suffix edited and no errors
            ' gives blnEdited True.
            If CPrefixSuffix.IsPrefixEdited(objPrefixSettingCollection) Or _
               CPrefixSuffix.IsSuffixEdited(objSuffixSettingCollection) Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "関数名:CheckAdminApdate"
        ''' <summary>機能名:アドミン設定の更新状況を取得</summary>
        Private Sub CheckAdminApdate(ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            ' No precedence applies here: both values are copied straight from m_ParameterInfo,
            ' so, unlike the other checks, both flags can be True together.
            blnEdited = m_ParameterInfo.AdminSettingOnEdited
            blnError = m_ParameterInfo.AdminSettingOnError
        End Sub
#End Region

#Region "関数名:GetTargetView"
        ''' <summary>機能名:ターゲットとなっているViewを取得する</summary>
        Private Function GetTargetView() As AbstractMfpView
            ' The currently selected function is located in FunctionValueArray, and its position
            ' indexes m_MfpView. Example: if the selected type sits at position 2, the view at
            ' m_MfpView(2) is returned. If the type is absent, IndexOf returns -1 and the index
            ' lookup fails with an out-of-range exception.
            Dim intFunctionIndex As Integer = System.Array.IndexOf(Of CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)(m_ParameterInfo.FunctionValueArray, SelectedFunction())
            Return m_MfpView(intFunctionIndex)
        End Function
#End Region

#Region "関数名:GetTargetViewOverload"
        ''' <summary>機能名:ターゲットとなっているViewを取得する</summary>
        Private Function GetTargetView(ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As AbstractMfpView
            ' Same lookup for an explicitly given function type instead of the current selection.
            ' If the type appears more than once, IndexOf returns the first match.
            Dim intFunctionIndex As Integer = System.Array.IndexOf(Of CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType)(m_ParameterInfo.FunctionValueArray, objFunctionTreeNodeType)
            Return m_MfpView(intFunctionIndex)
        End Function
#End Region

#Region "関数名: ClipBoardCopyAbbr"
        ''' <summary>機能名:クリップボードへの登録</summary>
        Public Sub ClipBoardCopyAbbr(ByVal objAbbrCopyCollection As CAbbrCollection)

            ' The drag data object carries the native collection, a V2 form and a list of
            ' converted forms. This lets a receiver pick the format it understands.
            Dim objDragData As New CDragData

            ' Marks the payload as MFP abbreviation data, so receivers can tell what kind of
            ' content the converted entries hold.
            objDragData.DeviceType = CDragData.ETransferDeviceType.MFP
            objDragData.DataType = CDragData.ETransferDataType.Abbreviation
            ' Every conversion below starts from its own call to Copy, so no two formats are built
            ' from the same instance returned by Copy.
            objDragData.PluginNativeData = objAbbrCopyCollection.Copy
            ' The V2.0 conversion is stored in V2Data and is also added again at the end of the
            ' AddData list. Both places are filled.
            objDragData.V2Data = V4.DataConvertV719.UnityToUnity.V719toV20.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy)

            ' One converted collection is added per target format, in the order written here. That
            ' order is how they appear in the data list, and it is not strictly descending by
            ' version.
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV55.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV716.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV711.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV79.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV77.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV74.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV71.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV70.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV613.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV612.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV611.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV67.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV66s.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV66.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV65.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV64.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV63.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV62.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV61.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV60.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV54.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV53.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV521.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV52.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV51.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV50.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV515s.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV512s.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV511s.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV422.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV421.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV42.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV41.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV401.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV345.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV34.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV322.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV40.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV32.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV31.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV30.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV23.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
            ' The last converted entry is the V2.0 form, the same conversion already placed in
            ' V2Data.
            objDragData.AddData(V4.DataConvertV719.UnityToUnity.V719toV20.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))

            '最後に自身
            objDragData.AddData(objAbbrCopyCollection)

            'クリップボードへ追加
            AddToClipboard(objDragData)

        End Sub

#End Region


    End Class
End Namespace
