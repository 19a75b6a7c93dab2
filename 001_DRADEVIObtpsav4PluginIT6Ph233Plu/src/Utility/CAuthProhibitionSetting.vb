' Supplies the combo-box item lists for operation-restriction settings, plus two status checks
' that pass straight through to an operation level object. Six of the lists pair the string forms
' of False and True with the localized Permission and Prohibition texts. The sender-address list
' uses three named values instead. Each call builds a new ArrayList, so a caller can change the
' list it gets without affecting later calls.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIOCOMMON = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIOUSERMANAGEMENT = DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent

Namespace Utility
    Public Class CAuthProhibitionSetting

        ''' <summary>動作制限設定の設定可・不可リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPriorityJobChangeLockItemList() As ArrayList
            Dim aryPriorityJobChangeLockItemList As ArrayList = New ArrayList

            ' System.Convert.ToString on a Boolean gives "False" and "True". The Permission entry
            ' therefore carries "False", and the Prohibition entry carries "True".
            aryPriorityJobChangeLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(False), Library.CResource.GetResource("Permission", "", "")))
            ' This order puts Permission at index 0 and Prohibition at index 1 in the returned
            ' list.
            aryPriorityJobChangeLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(True), Library.CResource.GetResource("Prohibition", "", "")))
            Return aryPriorityJobChangeLockItemList
        End Function

        ''' <summary>動作制限設定の設定可・不可リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDeleteJobLockItemList() As ArrayList
            Dim aryDeleteJobLockItemList As ArrayList = New ArrayList

            ' Same False/True pair as GetPriorityJobChangeLockItemList. Each list builds its own
            ' copy, so changing the values here does not change the other lists.
            aryDeleteJobLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(False), Library.CResource.GetResource("Permission", "", "")))
            aryDeleteJobLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(True), Library.CResource.GetResource("Prohibition", "", "")))
            Return aryDeleteJobLockItemList
        End Function

        ''' <summary>アドレス変更禁止 の設定可・不可リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetAddressLockItemList() As ArrayList
            Dim aryAddressLockItemList As ArrayList = New ArrayList

            ' Same Permission "False" / Prohibition "True" pairing as the other lock lists.
            aryAddressLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(False), Library.CResource.GetResource("Permission", "", "")))
            aryAddressLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(True), Library.CResource.GetResource("Prohibition", "", "")))
            Return aryAddressLockItemList
        End Function

        ''' <summary>使用者と管理者の最大変倍率を同期する の設定可・不可リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetMagnificationLockItemList() As ArrayList
            Dim aryMagnificationLockItemList As ArrayList = New ArrayList

            ' Same False/True pair. The combo value is the string form, not a Boolean, so it must
            ' be converted before being used as a flag.
            aryMagnificationLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(False), Library.CResource.GetResource("Permission", "", "")))
            aryMagnificationLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(True), Library.CResource.GetResource("Prohibition", "", "")))
            Return aryMagnificationLockItemList
        End Function

        ''' <summary>送信元アドレス変更禁止の設定可・不可リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetFromAddressLockItemList() As ArrayList
            Dim aryFromAddressLockItemList As ArrayList = New ArrayList

            ' Unlike the other lists here, this one has three string values. The first is paired
            ' with the Enabled text rather than Permission, and the other two with
            ' Prohibition_AdminAddress and Prohibition_UserAddress.
            aryFromAddressLockItemList.Add(New CComboBoxListItem("Allow", Library.CResource.GetResource("Enabled", "", "")))
            aryFromAddressLockItemList.Add(New CComboBoxListItem("FixedAdminAddr", Library.CResource.GetResource("Prohibition_AdminAddress", "", "")))
            aryFromAddressLockItemList.Add(New CComboBoxListItem("PriorityUserAddr", Library.CResource.GetResource("Prohibition_UserAddress", "", "")))
            Return aryFromAddressLockItemList
        End Function

        ''' <summary>オーバーレイの設定変更の設定可・不可リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetOverlayLockItemList() As ArrayList
            Dim aryOverlayLockItemList As ArrayList = New ArrayList

            ' Same False/True pair as the other lock lists, with Permission first.
            aryOverlayLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(False), Library.CResource.GetResource("Permission", "", "")))
            aryOverlayLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(True), Library.CResource.GetResource("Prohibition", "", "")))
            Return aryOverlayLockItemList
        End Function

        ''' <summary>認証データ登録の設定可・不可リストを作成します</summary>
        ''' <returns>ArrayList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetAuthDataRegisterLockItemList() As ArrayList
            Dim aryAuthDataRegisterLockItemList As ArrayList = New ArrayList

            ' Same False/True pair as the other lock lists, with Prohibition carrying "True".
            aryAuthDataRegisterLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(False), Library.CResource.GetResource("Permission", "", "")))
            aryAuthDataRegisterLockItemList.Add(New CComboBoxListItem(System.Convert.ToString(True), Library.CResource.GetResource("Prohibition", "", "")))
            Return aryAuthDataRegisterLockItemList
        End Function

        ''' <summary>オペレーションレベルが編集されているかを調査します</summary>
        ''' <param name="objOperationLevel">COperationLevelオブジェクト</param>
        ''' <returns>True:編集されている False:編集されていない</returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(ByVal objOperationLevel As DRADEVIOUSERMANAGEMENT.COperationLevel) As Boolean
            ' Whether anything counts as edited is decided entirely by COperationLevel.IsEdited;
            ' this method adds no logic.
            Return objOperationLevel.IsEdited
        End Function

        ''' <summary>オペレーションレベル内に検証エラーが含まれているかを調査します</summary>
        ''' <param name="objOperationLevel">COperationLevelオブジェクト</param>
        ''' <returns>True:検証エラーが含まれている False:検証エラーが含まれていない</returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(ByVal objOperationLevel As DRADEVIOUSERMANAGEMENT.COperationLevel) As Boolean
            ' Whether an error counts is decided entirely by COperationLevel.IsError; this method
            ' adds no logic.
            Return objOperationLevel.IsError
        End Function
    End Class
End Namespace
