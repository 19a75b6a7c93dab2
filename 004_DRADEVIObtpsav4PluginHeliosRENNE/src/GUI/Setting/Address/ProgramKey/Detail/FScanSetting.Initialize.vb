' Builds the scan-setting detail form's initial state and keeps its setting list in step with
' edits. AllInitialize docks every setting control to fill its host. InitCombo then loads each
' control's choice lists from CProgramKey, using the program key being edited (myEditProgramKey)
' and the device description (myDeviceInfo). Both must be populated before InitCombo runs, because
' the code reads deep member chains on them with no checks for Nothing. The two receiving-mode
' radio handlers switch the edit controls on or off as a group. DataChengedProcess rewrites one
' row of lstSetting after a single setting changes.
Imports DataObject
Imports DataObject.FilingEnumBase
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Common.CommonForm

Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits Form

#Region " メソッド "

#Region " 画面データ初期化 "

    ''' <summary>
    ''' 初期化値設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()

        'ドック設定
        ctlResolution.Dock = DockStyle.Fill
        ' DockStyle.Fill makes each control take the whole client area of its parent. Controls
        ' that share one parent stack on top of each other, and z-order decides which one shows.
        ctlFaxResolution.Dock = DockStyle.Fill
        ctlFileFormat.Dock = DockStyle.Fill
        ctlSearchablepdf.Dock = DockStyle.Fill
        ctlPdf_A.Dock = DockStyle.Fill
        ctlLinearizedPdf.Dock = DockStyle.Fill
        ctlSignatureSetting.Dock = DockStyle.Fill
        ctlOfficeOpenXml.Dock = DockStyle.Fill
        ctlDuplexMode.Dock = DockStyle.Fill
        ctlOriginalImage.Dock = DockStyle.Fill
        ctlAutoColor.Dock = DockStyle.Fill
        ctlDensity.Dock = DockStyle.Fill
        ctlBackDensity.Dock = DockStyle.Fill
        ctlBrightness.Dock = DockStyle.Fill
        ctlDespeckleOriginMode.Dock = DockStyle.Fill
        ctlSize.Dock = DockStyle.Fill
        ctlOrientation.Dock = DockStyle.Fill
        ctlFillImage.Dock = DockStyle.Fill
        ctlBindDirection.Dock = DockStyle.Fill
        ctlSpecial.Dock = DockStyle.Fill
        ctlThick.Dock = DockStyle.Fill
        ctlBookCopy.Dock = DockStyle.Fill
        ctlWhitePaperRemoval.Dock = DockStyle.Fill
        ctlThinPaperOriginMode.Dock = DockStyle.Fill
        ctlPageCopy.Dock = DockStyle.Fill
        ctlZoom.Dock = DockStyle.Fill
        ctlDividedReading.Dock = DockStyle.Fill
        ctlNegPosReverse.Dock = DockStyle.Fill
        ctlNoImageAreaErase.Dock = DockStyle.Fill
        ctlErase.Dock = DockStyle.Fill
        ctlStamp.Dock = DockStyle.Fill
        ctlStampComposit.Dock = DockStyle.Fill

        ' The date stamp overlay controls come first. The page number (_P) and fixed stamp (_S)
        ' groups below follow the same pattern: a main control, then colour, font size, print
        ' position, and a left/right and top/bottom direction with an amount.
        ctlOverLay_D.Dock = DockStyle.Fill
        ctlOverLay_D_DateFormat.Dock = DockStyle.Fill
        ctlOverLay_D_TimeFormat.Dock = DockStyle.Fill
        ctlOverLay_D_PrintPage.Dock = DockStyle.Fill
        ctlOverLay_D_Color.Dock = DockStyle.Fill
        ctlOverLay_D_FontSize.Dock = DockStyle.Fill
        ctlOverLay_D_FontType.Dock = DockStyle.Fill
        ctlOverLay_D_PrintPos.Dock = DockStyle.Fill
        ctlOverLay_D_SetAdjustLR.Dock = DockStyle.Fill
        ctlOverLay_D_AmountAdjustLR.Dock = DockStyle.Fill
        ctlOverLay_D_SetAdjustTB.Dock = DockStyle.Fill
        ' The AmountAdjust controls in each overlay group are docked here, but InitCombo gives
        ' them no item list.
        ctlOverLay_D_AmountAdjustTB.Dock = DockStyle.Fill

        ' The page number stamp group mirrors the date stamp group, with start page, start chapter
        ' and page kind in place of the date and time formats.
        ctlOverLay_P.Dock = DockStyle.Fill
        ctlOverLay_P_StartPage.Dock = DockStyle.Fill
        ctlOverLay_P_StartChapter.Dock = DockStyle.Fill
        ctlOverLay_P_PageKind.Dock = DockStyle.Fill
        ctlOverLay_P_Color.Dock = DockStyle.Fill
        ctlOverLay_P_FontSize.Dock = DockStyle.Fill
        ctlOverLay_P_FontType.Dock = DockStyle.Fill
        ctlOverLay_P_PrintPos.Dock = DockStyle.Fill
        ctlOverLay_P_SetAdjustLR.Dock = DockStyle.Fill
        ctlOverLay_P_AmountAdjustLR.Dock = DockStyle.Fill
        ctlOverLay_P_SetAdjustTB.Dock = DockStyle.Fill
        ctlOverLay_P_AmountAdjustTB.Dock = DockStyle.Fill

        ' The stamp group adds a type selector and separate registered-user and fixed stamp
        ' choices, which InitCombo fills depending on whether user stamps are registered.
        ctlOverLay_S.Dock = DockStyle.Fill
        ctlOverLay_S_TypeSelect.Dock = DockStyle.Fill
        ctlOverLay_S_StampTypeUser.Dock = DockStyle.Fill
        ctlOverLay_S_StampType.Dock = DockStyle.Fill
        ctlOverLay_S_Color.Dock = DockStyle.Fill
        ctlOverLay_S_PrintPage.Dock = DockStyle.Fill
        ctlOverLay_S_FontSize.Dock = DockStyle.Fill
        ctlOverLay_S_PrintPos.Dock = DockStyle.Fill
        ctlOverLay_S_SetAdjustLR.Dock = DockStyle.Fill
        ctlOverLay_S_AmountAdjustLR.Dock = DockStyle.Fill
        ctlOverLay_S_SetAdjustTB.Dock = DockStyle.Fill
        ctlOverLay_S_AmountAdjustTB.Dock = DockStyle.Fill

        ' ctlHeaderFooter is docked like the rest, but InitCombo loads no list into it. The same
        ' holds for ctlLinearizedPdf, ctlDuplexMode, ctlSize and several other controls docked
        ' above.
        ctlHeaderFooter.Dock = DockStyle.Fill
    End Sub

#End Region

#Region " コンボボックス初期化 "

    ''' <summary>
    ''' コンボボックス初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitCombo()
        '解像度
        ctlResolution.InitCombo(CProgramKey.GetResolutionMoselItemList(myEditProgramKey, myDeviceInfo))
        'FAX解像度
        ctlFaxResolution.InitCombo(CProgramKey.GetFaxResolutionMoselItemList(myEditProgramKey))
        'ファイル形式
        ctlFileFormat.InitCombo(CProgramKey.GetFileFormatMoselItemList(myEditProgramKey, myDeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.ExtensionFunction.IsCompactXps, myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsHighiyEfficient, myDeviceInfo))
        '検索可能PDF
        ctlSearchablepdf.InitCombo(CProgramKey.GetSelectLanguageItemList(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SearchablePdfLanguageList))
        'PDF_A
        ctlPdf_A.InitCombo(CProgramKey.GetPdf_A())
        '検索可能Open XML
        ctlOfficeOpenXml.InitCombo(CProgramKey.GetSelectLanguageItemList(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SearchablePdfLanguageList), CProgramKey.GetOutputTypeItemList(myEditProgramKey.ScanConfiguration.OfficeOpenXml.IsOcrEnable, myEditProgramKey.ScanConfiguration.FileFormat))
        '原稿画質
        ctlOriginalImage.InitCombo(CProgramKey.GetOriginalImageMoselItemList(myEditProgramKey, myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportCustomDocumentMode))
        '自動カラー選択
        ctlAutoColor.InitCombo(CProgramKey.GetAutoColorMoselItemList(myEditProgramKey))
        '濃度
        ctlDensity.InitCombo(CProgramKey.GetDensityItemList())
        '地肌除去
        ctlBackDensity.InitCombo(CProgramKey.GetBackDensityItemList(), CProgramKey.GetColorGroundRemovalItemList())
        '明るさ
        ctlBrightness.InitCombo(CProgramKey.GetBrightnessItemList())
        '特殊原稿
        ctlSpecial.InitCombo(CProgramKey.GetSpecialOriginItemList(myEditProgramKey, myDeviceInfo))

        'ファイル合成
        ctlStampComposit.InitCombo(CProgramKey.GetPdfMergeTypeItemList())
        '日付スタンプ
        '日付形式
        ctlOverLay_D_DateFormat.InitCombo(CProgramKey.GetDateStampComDateTypeItemList())
        '時刻形式
        ctlOverLay_D_TimeFormat.InitCombo(CProgramKey.GetDateStampComTimeTypeItemList())
        '印字ページ
        ctlOverLay_D_PrintPage.InitCombo(CProgramKey.GetDateStampOnly1stPageItemList())
        'スタンプの色（日付・時刻・ページ番号スタンプ)
        ctlOverLay_D_Color.InitCombo(CProgramKey.GetDateStampComColorTypeItemList())
        '文字サイズ
        ctlOverLay_D_FontSize.InitCombo(CProgramKey.GetDateStampCharacterSizeItemList())
        'フォント種別
        ctlOverLay_D_FontType.InitCombo(CProgramKey.GetDateStampCharacterTypeItemList(myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea))
        '印字位置
        ctlOverLay_D_PrintPos.InitCombo(CProgramKey.GetDateStampPositionItemList())
        '調整方向(左右)
        ctlOverLay_D_SetAdjustLR.InitCombo(CProgramKey.GetDateStampHorizontalDirectionItemList())
        '調整方向(上下)
        ctlOverLay_D_SetAdjustTB.InitCombo(CProgramKey.GetDateStampVerticalDirectionItemList())

        'ページ
        'ページ番号種類
        ctlOverLay_P_PageKind.InitCombo(CProgramKey.GetPageStampTypeItemList())
        'スタンプの色（日付・時刻・ページ番号スタンプ)
        ctlOverLay_P_Color.InitCombo(CProgramKey.GetPageStampComColorTypeItemList())
        '文字サイズ
        ctlOverLay_P_FontSize.InitCombo(CProgramKey.GetPageStampCharacterSizeItemList())
        'フォント種別
        ctlOverLay_P_FontType.InitCombo(CProgramKey.GetPageStampCharacterTypeItemList(myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea))
        '印字位置
        ctlOverLay_P_PrintPos.InitCombo(CProgramKey.GetPageStampPositionItemList())
        '調整方向(左右)
        ctlOverLay_P_SetAdjustLR.InitCombo(CProgramKey.GetPageStampHorizontalDirectionItemList())
        '調整方向(上下)
        ctlOverLay_P_SetAdjustTB.InitCombo(CProgramKey.GetPageStampVerticalDirectionItemList())

        'スタンプ
        '種別選択
        Dim blnUserStampExists As Boolean = False
        ' One check of the device's registered stamp list drives two things: the choices offered
        ' in the stamp type selector, and whether the registered-user stamp combo is filled at
        ' all.
        blnUserStampExists = CProgramKey.ChkEntryUserStamp(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.FileListStamp)
        ' The flag goes to GetStampTypeSelectItemList, so the selector's contents depend on
        ' whether user stamps are registered.
        ctlOverLay_S_TypeSelect.InitCombo(CProgramKey.GetStampTypeSelectItemList(blnUserStampExists))
        '登録ユーザスタンプ
        If blnUserStampExists Then
            ' When no user stamp is registered, this call is skipped and
            ' ctlOverLay_S_StampTypeUser keeps whatever items it held before.
            ctlOverLay_S_StampTypeUser.InitCombo(CProgramKey.GetRegistStampItemList(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.FileListStamp))
        End If
        '定型スタンプ
        ctlOverLay_S_StampType.InitCombo(CProgramKey.GetStampTypeItemList())
        'スタンプの色
        ctlOverLay_S_Color.InitCombo(CProgramKey.GetStampComColorTypeItemList())
        '印字ページ
        ctlOverLay_S_PrintPage.InitCombo(CProgramKey.GetStampOnly1stPageItemList())
        '文字サイズ
        ctlOverLay_S_FontSize.InitCombo(CProgramKey.GetStampCharacterSizeItemList())
        '印字位置
        ctlOverLay_S_PrintPos.InitCombo(CProgramKey.GetStampPositionItemList())
        '調整方向(左右)
        ctlOverLay_S_SetAdjustLR.InitCombo(CProgramKey.GetStampHorizontalDirectionItemList())
        '調整方向(上下)
        ctlOverLay_S_SetAdjustTB.InitCombo(CProgramKey.GetStampVerticalDirectionItemList())

        '署名確認用コード
        ctlSignatureSetting.InitCombo(CProgramKey.GetSignatureSettingItemList(myDeviceInfo))
    End Sub

#End Region

#Region " 各種変更通知処理    "

#Region "-----[画面項目制御]"

    ''' <summary>
    ''' 受付モード変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoEntryOn_Acs_CheckedChanged(sender As Object, e As EventArgs)
        ' Turning receiving on passes True to SetEnableSetting. The matching off handler passes
        ' the negation of its own radio, so both radios give the same enable state for the same
        ' selection.
        SetEnableSetting(rdoEntryOn_Acs.Checked)
    End Sub

    ''' <summary>
    ''' 受付モード変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoEntryFalse_Acs_CheckedChanged(sender As Object, e As EventArgs)
        ' Starts False so that when receiving is off, PDF encryption is disabled whatever file
        ' format is selected.
        Dim blnPdfEncryptEnable As Boolean = False

        ' Moves the selection back to the first row of the setting list. Items(0) requires the
        ' list to hold at least one row. DataChengedProcess checks Count before indexing, but this
        ' line does not.
        lstSetting.Items(0).Selected = True
        ' The argument is the negation of the off radio, so settings are enabled exactly when
        ' receiving is not off.
        SetEnableSetting(Not rdoEntryFalse_Acs.Checked)

        'PDF・圧縮PDFの場合はフラグを立てる
        If Not rdoEntryFalse_Acs.Checked Then
            ' The three strings start empty and are handed to GetData to receive the current file
            ' format choice. Only _fileFormat is used afterwards; _outputPageMode and _pageUnit
            ' are read but ignored here.
            Dim _fileFormat As String = ""
            Dim _outputPageMode As String = ""
            Dim _pageUnit As String = ""
            ' The file format comes from the control's current state, not from myEditProgramKey,
            ' so an unsaved format change on screen is honoured.
            Me.ctlFileFormat.GetData(_fileFormat, _outputPageMode, _pageUnit)
            ' Only "Pdf" and "CompactPdf" enable PDF encryption. The match is exact and
            ' case-sensitive, so any other format leaves blnPdfEncryptEnable False.
            If _fileFormat = "Pdf" OrElse _
                _fileFormat = "CompactPdf" Then
                ' For example, with receiving on and "CompactPdf" selected, the flag becomes True.
                ' With receiving on and a non-PDF format, it stays False.
                blnPdfEncryptEnable = True
            End If
        End If
        ' Runs on both paths. With receiving off the flag is still False, so encryption controls
        ' are always disabled in that case.
        SetControlEnablePdfEncrypt(blnPdfEncryptEnable)

        ' Overlay (date, page number and stamp) printing controls follow the same on/off state as
        ' the general settings.
        SetAllEnablePrintOverLay(Not rdoEntryFalse_Acs.Checked)

        ' The searchable PDF and outline PDF states are recomputed last, after the general enable
        ' state and the PDF encryption state have been updated by the calls above.
        SetControlEnablectlSearchablepdf_Searchablepdf()
        SetControlEnablectlSearchablepdf_OutlinePdf()

    End Sub

#End Region

#Region " 各種一覧変更処理 "

    ''' <summary>
    ''' 一覧変更時処理
    ''' </summary>
    ''' <param name="intListIndex">変更対象のインデックス</param>
    ''' <param name="enmType">変更対象項目種別</param>
    ''' <remarks></remarks>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As CConst.TypeProgramKey)
        ' An empty list makes the method a no-op. Otherwise intListIndex must point at an existing
        ' row of lstSetting, and enmType selects which setting's display, default and value are
        ' read for that row.
        If Me.lstSetting.Items.Count > 0 Then
            ' The status column gets the edit-mode mark from comparing the displayed value with
            ' the default, so a changed setting shows as edited.
            Me.lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = GetEditMode(GetDisplayData(enmType), GetDefaultData(enmType))
            ' The value column shows the new value, and the result column is cleared for the
            ' changed row.
            Me.lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmType)
            ' Only the changed row is touched; the status, value and result cells of other rows
            ' keep their previous text.
            Me.lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""
        End If
    End Sub

#End Region

#End Region

#End Region

End Class
End Namespace
