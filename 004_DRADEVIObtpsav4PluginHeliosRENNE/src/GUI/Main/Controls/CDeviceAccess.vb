' Reads address-book entries and track (user authentication) entries from an older device through
' a DeviceImportLib import controller, and merges them into a V719 device object. Each load method
' builds one request: common dialog settings through setCommonSetting, a row limit, the item kind
' and options for that item. It then calls Execute once and turns the result status into a message
' key. The key is an empty string when the import succeeds and data is merged, a failed-load key
' on error or when nothing merges, and a cancel key on cancel. Every request shares the parent
' form and parameter info given to the constructor.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed
Imports DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Data.Info.Logic
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity

Namespace GUI.Main.Controls
    ''' <summary>
    ''' デバイスとのアクセス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CDeviceAccess

#Region " 初期化 "
        ''' <summary>
        ''' Parent form handed to the import controller's common settings, so its dialogs have this
        ''' form as owner.
        ''' </summary>
        Private myParentForm As System.Windows.Forms.Form
        ''' <summary>
        ''' Gives the message box title and help folder, and answers the per-device feature checks
        ''' (send modes, prefix/suffix, track password type) that shape each request.
        ''' </summary>
        Private myParameterInfo As CParameterInfo

        ''' <summary>
        ''' Both values are stored as given and not checked; they are first used when a load method
        ''' builds its request.
        ''' </summary>
        Public Sub New(ByVal _ParentForm As System.Windows.Forms.Form, ByVal _ParameterInfo As CParameterInfo)
            myParentForm = _ParentForm
            myParameterInfo = _ParameterInfo
        End Sub

        ''' <summary>
        ''' デバイス読込のための共通設定
        ''' </summary>
        ''' <param name="objCommonSetting"></param>
        ''' <param name="blnZenkaku"></param>
        ''' <remarks></remarks>
        Private Sub setCommonSetting(ByVal objCommonSetting As DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Data.Info.Parameter.CCommonSetting, ByVal blnZenkaku As Boolean)
            ' Fills the settings that every import request shares. HelpPath appends
            ' "\AdminToolHelp.chm" to the help folder, so "C:\Help" becomes
            ' "C:\Help\AdminToolHelp.chm". Callers pass blnZenkaku as the result of comparing the
            ' device's MarketArea string with "Japan".
            With objCommonSetting
                .ParentForm = myParentForm
                .MessageBoxTitle = myParameterInfo.MessageBoxTitle
                .HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm"
                .IsJapan = blnZenkaku
            End With
        End Sub

#End Region


#Region " アドレス帳読込 "
        ''' <summary>
        ''' アドレス帳読込
        ''' </summary>
        ''' <returns>処理結果メッセージ</returns>
        ''' <remarks>失敗した場合メッセージを返す</remarks>
        Function LoadAbbrFromOldDevice(ByVal intListStartRowCount As Integer, ByVal intListSelectRowCount As Integer, ByRef objDeviceInfo As DataObjectV719.CDevice, ByVal intSelectRow As Integer) As String
            'インポートコントローラ生成
            Dim objImport As New DRADEVIO.bt.psa.v2.Library.DeviceImportLib.CDeviceImportController
            ' Offset into the target address book for the merge; it stays 0 unless the import
            ' reports select-row mode.
            Dim intAbbrSelect As Integer = 0
            Dim strResult As String = ""
            '共通設定
            Me.setCommonSetting(objImport.Request.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")
            'アドレス帳設定
            With objImport.Request.ImportLimitSetting
                ' ySelect limits the import to the caller's start row and selected row count,
                ' instead of a maximum row count.
                .Limit = ELimit.ySelect
                .ListStartRowCount = intListStartRowCount
                .ListSelectRowCount = intListSelectRowCount
            End With
            objImport.Request.ImportItem = EImportItem.Abbr
            With objImport.Request.AbbrRequestItems
                ' Each send mode is enabled only when the parameter info says the target device
                ' supports it.
                .SendModeOptions.Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
                .SendModeOptions.IFax = myParameterInfo.IsSupportIfax(objDeviceInfo)
                ' FAX2Support is checked only when fax itself is supported; otherwise it is forced
                ' False, so a second fax line never goes without the first.
                .SendModeOptions.Fax = myParameterInfo.IsSupportFax(objDeviceInfo, "")
                If (.SendModeOptions.Fax) Then
                    .SendModeOptions.FAX2Support = myParameterInfo.IsSupportFax2nd(objDeviceInfo, "")
                Else
                    .SendModeOptions.FAX2Support = False
                End If
                .SendModeOptions.FTP = myParameterInfo.IsSupportFtp(objDeviceInfo, "")
                .SendModeOptions.SMB = myParameterInfo.IsSupportSmb(objDeviceInfo, "")
                ' Scanner destinations are never requested here, and AutoChange is off for this
                ' import.
                .SendModeOptions.Scanner = False
                ' IsJapan for the send modes comes from WhatIsMyMarketArea, not from the
                ' MarketArea string used for the common setting.
                If objDeviceInfo.WhatIsMyMarketArea = MarketAreaType.JapanArea Then
                    .SendModeOptions.IsJapan = True
                Else
                    .SendModeOptions.IsJapan = False
                End If
                .AutoChange = False
            End With
            '取得実行
            objImport.Execute()
            'アドレス帳読込結果
            Select Case objImport.Result.Status
                Case EStatus.ySuccess
                    ' yStartRow merges from the start (offset 0). ySelectRow merges at the
                    ' caller's intSelectRow. Any other value keeps offset 0.
                    Select Case objImport.Result.LimitListSelect
                        Case ELimitListSelect.yStartRow
                            intAbbrSelect = 0
                        Case ELimitListSelect.ySelectRow
                            intAbbrSelect = intSelectRow
                    End Select
                    '正常終了
                    If CAbbr.AddressAbbr(objImport.Result.DataObject.DeviceData.Address.AbbrCollection, objDeviceInfo.DeviceData.Address.AbbrCollection, intAbbrSelect, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo)) > 0 Then
                        ' AddressAbbr returns a count above zero when entries were merged. A zero
                        ' count still reports the failed-load key, even though the import itself
                        ' succeeded.
                        strResult = ""
                    Else
                        'データなし
                        strResult = "Message_FailedDataLoad"
                    End If
                ' Error and cancel leave the device's address book untouched, because AddressAbbr
                ' is called only on success.
                Case EStatus.yError
                    '異常終了
                    strResult = "Message_FailedDataLoad"
                Case EStatus.yCancel
                    '中断
                    strResult = "Message_CancelDataLoad"
            End Select
            ' A status not handled above leaves the empty string, which callers read as success.
            LoadAbbrFromOldDevice = strResult

        End Function
#End Region

#Region " Trackデータ読込 "
        ''' <summary>
        ''' トラック認証読込
        ''' </summary>
        ''' <returns>処理結果メッセージ</returns>
        ''' <remarks>失敗した場合メッセージを返す</remarks>
        Function LoadTrackFromOldDevice(ByRef objDeviceInfo As DataObjectV719.CDevice) As String
            'インポートコントローラ生成
            Dim objImport As New DRADEVIO.bt.psa.v2.Library.DeviceImportLib.CDeviceImportController
            Dim strResult As String = ""
            '共通設定
            Me.setCommonSetting(objImport.Request.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")
            'トラック設定
            With objImport.Request.ImportLimitSetting
                ' yMaxRow caps the import at the number of empty track slots reported by
                ' CTrack.GetEmptyCount. The import cannot bring in more tracks than the device has
                ' free slots for.
                .Limit = ELimit.yMaxRow
                .LimitMaxRowCount = CTrack.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)
            End With
            objImport.Request.ImportItem = EImportItem.Track
            With objImport.Request.TrackRequestItems
                ' Existing track names go into KeyList so the import knows which names the device
                ' already holds. Tracks with an empty name, or marked deleted, are left out.
                .TrackTypePassword = myParameterInfo.IsTrackTypePassword(objDeviceInfo)
                For Each objTrack As DataObjectV719.Device.UserAuth.CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                    If objTrack.TrackSetting.TrackName <> "" And objTrack.IsDeleted = False Then
                        '既存のユーザーがいればリストに追加。ただし、消すこと前提のユーザーを除く
                        objImport.Request.TrackRequestItems.KeyList.Add(objTrack.TrackSetting.TrackName)
                    End If
                Next
            End With
            '取得実行
            objImport.Execute()
            'トラック読込結果
            Select Case objImport.Result.Status
                ' The imported tracks are converted from the V20 layout into V719 by
                ' CreateCollection, then merged by AuthTrack, which returns the number inserted.
                ' ImportDataValidator then checks the merged collection against the auth, security
                ' and mono-machine settings. It runs even when nothing was inserted.
                Case EStatus.ySuccess
                    '正常終了
                    Dim insertedDataCount As Integer = CTrack.AuthTrack(V20toV719.UserAuth.CTrack.CreateCollection(objImport.Result.DataObject.DeviceData.Authentication.TrackCollection), objDeviceInfo.DeviceData.Authentication.TrackCollection, True)
                    'RENNEVOPh21MR固有チェック
                    CTrack.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.AuthSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objDeviceInfo.DeviceData.Authentication.TrackCollection, objDeviceInfo.IsMonoMachine)
                    ' Zero inserted tracks is reported as a failed load, as in the address-book
                    ' path.
                    If insertedDataCount > 0 Then
                        strResult = ""
                    Else
                        'データなし
                        strResult = "Message_FailedDataLoad"
                    End If
                Case EStatus.yError
                    '異常終了
                    strResult = "Message_FailedDataLoad"
                Case EStatus.yCancel
                    '中断
                    strResult = "Message_CancelDataLoad"
            End Select
            LoadTrackFromOldDevice = strResult
        End Function
#End Region

#Region " アドレス帳読込_VLAN "
        ''' <summary>
        ''' アドレス帳読込
        ''' </summary>
        ''' <returns>処理結果メッセージ</returns>
        ''' <remarks>失敗した場合メッセージを返す</remarks>
        Function LoadAbbrFromOldDeviceVLAN(ByVal intListStartRowCount As Integer, ByVal intListSelectRowCount As Integer, ByRef objDeviceInfo As DataObjectV719.CDevice, ByVal intSelectRow As Integer) As String
            'インポートコントローラ生成
            Dim objImport As New DRADEVIO.bt.psa.v2.Library.DeviceImportLib.CDeviceImportController

            Dim intAbbrSelect As Integer = 0
            Dim strResult As String = ""
            '共通設定
            Me.setCommonSetting(objImport.Request.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")
            'アドレス帳設定
            With objImport.Request.ImportLimitSetting
                .Limit = ELimit.ySelect
                .ListStartRowCount = intListStartRowCount
                .ListSelectRowCount = intListSelectRowCount
            End With
            objImport.Request.ImportItem = EImportItem.Abbr
            ' Only Email and SMB come from the feature checks for the VLAN address book. IFax,
            ' Fax, FAX2, FTP and Scanner are always off.
            With objImport.Request.AbbrRequestItems
                .SendModeOptions.Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
                .SendModeOptions.SMB = myParameterInfo.IsSupportSmb(objDeviceInfo, "")
                .SendModeOptions.IFax = False
                .SendModeOptions.Fax = False
                .SendModeOptions.FAX2Support = False
                .SendModeOptions.FTP = False
                .SendModeOptions.Scanner = False
                If objDeviceInfo.WhatIsMyMarketArea = MarketAreaType.JapanArea Then
                    .SendModeOptions.IsJapan = True
                Else
                    .SendModeOptions.IsJapan = False
                End If
                .AutoChange = False
            End With
            '取得実行
            objImport.Execute()
            'アドレス帳読込結果
            Select Case objImport.Result.Status
                Case EStatus.ySuccess
                    Select Case objImport.Result.LimitListSelect
                        Case ELimitListSelect.yStartRow
                            intAbbrSelect = 0
                        Case ELimitListSelect.ySelectRow
                            intAbbrSelect = intSelectRow
                    End Select
                    '正常終了
                    If CAbbr.AddressAbbr(objImport.Result.DataObject.DeviceData.Address.AbbrCollection, objDeviceInfo.DeviceDataVLAN.Address.AbbrCollection, intAbbrSelect, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo)) > 0 Then
                        ' Same success rule as the main address book, but the merge target is
                        ' DeviceDataVLAN instead of DeviceData.
                        strResult = ""
                    Else
                        'データなし
                        strResult = "Message_FailedDataLoad"
                    End If
                Case EStatus.yError
                    '異常終了
                    strResult = "Message_FailedDataLoad"
                Case EStatus.yCancel
                    '中断
                    strResult = "Message_CancelDataLoad"
            End Select
            LoadAbbrFromOldDeviceVLAN = strResult

        End Function
#End Region

    End Class
End Namespace
