' Moves the scan-setting form's entries into a CProgramKey and supplies display text for single
' settings. GUIToObject either turns scan setting off and reinitialises the key through
' InitObject, or copies each control group in a fixed order: scan options, job-common colour and
' density, original settings, erase, then date, page, user and header/footer stamps. Many values
' travel through locals seeded from the key, passed to a control's GetData and then written back.
' SetEnableSetting switches the detail list and panel between editable and greyed states.
' GetDisplayData returns one setting's GetValue text, falling back to myOriginalProgramKey for
' fine-adjust amounts and the user stamp ID.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the current state of the form's controls into objEditProgramKey, modifying it in
    ''' place. The object must already hold a full ScanConfiguration, JobCommonConfiguration and
    ''' PrintConfiguration graph, because every branch below dereferences those members without
    ''' checking for Nothing.
    ''' </summary>
    Private Sub GUIToObject(ByVal objEditProgramKey As CProgramKey)

        ' When the "off" radio is chosen, the flag is cleared and the key is reset through
        ' InitObject before returning, so none of the detail controls below are read at all.
        If Me.rdoEntryFalse_Acs.Checked = True Then
            objEditProgramKey.IsEnableScanSetting = False
            'ウィンドウを再度開く時にガイダンス表示処理を走らせない為に必要
            Call InitObject(objEditProgramKey)
            Exit Sub
        End If

        ' Reached only when the off radio is unchecked. If the on radio is also unchecked, the
        ' flag becomes False, yet every control value below is still copied into the key.
        objEditProgramKey.IsEnableScanSetting = Me.rdoEntryOn_Acs.Checked

        ' The searchable-PDF, Office Open XML, duplex and signature values are first copied from
        ' the key into locals. Each local is handed to its control's GetData and then assigned
        ' back in the block after the GetData calls. A local that GetData does not change is
        ' written back with the value the key already had.
        Dim blnIsSearchable_pdf_Enable As Boolean = objEditProgramKey.ScanConfiguration.SearchablePdf.IsEnable
        Dim objSearchableLanguage As String = objEditProgramKey.ScanConfiguration.SearchablePdf.SelectLanguage
        Dim blnIsSearchable_pdf_IsDirectionCorrectionSetting As Boolean = objEditProgramKey.ScanConfiguration.SearchablePdf.IsDirectionCorrectionSetting
        Dim isSearchablePdfAutoFileName As Boolean = objEditProgramKey.ScanConfiguration.SearchablePdf.IsSearchablePdfAutoFileName
        Dim blnIsOutLine As Boolean = objEditProgramKey.ScanConfiguration.IsOutlinePdf

        Dim blnOfficeOpenXmlIsOcrEnable As Boolean = objEditProgramKey.ScanConfiguration.OfficeOpenXml.IsOcrEnable
        Dim strOfficeOpenXmlSelectLanguage As String = objEditProgramKey.ScanConfiguration.OfficeOpenXml.SelectLanguage
        Dim strOfficeOpenXmlOutputType As String = objEditProgramKey.ScanConfiguration.OfficeOpenXml.OutputType
        Dim blnOfficeOpenXmlIsDirectionCorrectionSetting As Boolean = objEditProgramKey.ScanConfiguration.OfficeOpenXml.IsDirectionCorrectionSetting

        Dim blnIsDuplexMode As Boolean = objEditProgramKey.ScanConfiguration.IsDuplexMode
        Dim blnIsCoverAndDuplex As Boolean = objEditProgramKey.ScanConfiguration.IsCoverAndDuplex

        Dim isLinearizePdf As Boolean = objEditProgramKey.ScanConfiguration.IsLinearizedPdf
        Dim strSignaturedValue As String = objEditProgramKey.ScanConfiguration.SignatureSetting.SignaturedValue

        ' Controls whose target is a plain member of the configuration receive that member
        ' directly. Only multi-value controls go through the locals prepared above.
        ctlResolution.GetData(objEditProgramKey.ScanConfiguration.Resolution.Type)
        ctlFaxResolution.GetData(objEditProgramKey.ScanConfiguration.FaxResolution.Type)
        ' One call fills three related members together: the file format, the output page mode and
        ' the page unit.
        ctlFileFormat.GetData(objEditProgramKey.ScanConfiguration.FileFormat _
                            , objEditProgramKey.ScanConfiguration.OutputPageMode _
                            , objEditProgramKey.ScanConfiguration.PageUnit)
        ' The searchable-PDF control also carries the outline-PDF flag, although that flag is
        ' stored on ScanConfiguration rather than on SearchablePdf.
        ctlSearchablepdf.GetData(blnIsSearchable_pdf_Enable, objSearchableLanguage, blnIsSearchable_pdf_IsDirectionCorrectionSetting, isSearchablePdfAutoFileName, blnIsOutLine)
        ctlPdf_A.GetData(objEditProgramKey.ScanConfiguration.Pdf_A)
        ' The linearize flag is taken from the control's return value, replacing the value seeded
        ' into the local earlier.
        isLinearizePdf = ctlLinearizedPdf.GetData()
        ctlSignatureSetting.GetData(strSignaturedValue)
        ctlOfficeOpenXml.GetData(blnOfficeOpenXmlIsOcrEnable, strOfficeOpenXmlSelectLanguage, strOfficeOpenXmlOutputType, blnOfficeOpenXmlIsDirectionCorrectionSetting)
        ctlDuplexMode.GetData(blnIsDuplexMode, blnIsCoverAndDuplex)
        ctlOriginalImage.GetData(objEditProgramKey.ScanConfiguration.OriginalImage.Type)
        ctlSize.GetData(objEditProgramKey.ScanConfiguration.OriginalSize)
        ctlStampComposit.GetData(objEditProgramKey.ScanConfiguration.PdfMergeType)

        '原稿読み取り/原稿ｻｲｽﾞ系
        objEditProgramKey.ScanConfiguration.SearchablePdf.IsEnable = blnIsSearchable_pdf_Enable
        objEditProgramKey.ScanConfiguration.SearchablePdf.SelectLanguage = objSearchableLanguage
        objEditProgramKey.ScanConfiguration.SearchablePdf.IsDirectionCorrectionSetting = blnIsSearchable_pdf_IsDirectionCorrectionSetting
        objEditProgramKey.ScanConfiguration.SearchablePdf.IsSearchablePdfAutoFileName = isSearchablePdfAutoFileName
        objEditProgramKey.ScanConfiguration.IsOutlinePdf = blnIsOutLine

        objEditProgramKey.ScanConfiguration.OfficeOpenXml.IsOcrEnable = blnOfficeOpenXmlIsOcrEnable
        objEditProgramKey.ScanConfiguration.OfficeOpenXml.SelectLanguage = strOfficeOpenXmlSelectLanguage
        objEditProgramKey.ScanConfiguration.OfficeOpenXml.OutputType = strOfficeOpenXmlOutputType
        objEditProgramKey.ScanConfiguration.OfficeOpenXml.IsDirectionCorrectionSetting = blnOfficeOpenXmlIsDirectionCorrectionSetting

        ' The duplex and cover-plus-duplex flags come from the single ctlDuplexMode call, so they
        ' are always written back as a pair.
        objEditProgramKey.ScanConfiguration.IsDuplexMode = blnIsDuplexMode
        objEditProgramKey.ScanConfiguration.IsCoverAndDuplex = blnIsCoverAndDuplex

        objEditProgramKey.ScanConfiguration.IsLinearizedPdf = isLinearizePdf
        objEditProgramKey.ScanConfiguration.SignatureSetting.SignaturedValue = strSignaturedValue

        'プログラム機能設定 ジョブ共通設定
        Dim blnColorInfoIsAutoInfo As Boolean = objEditProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo
        '取得
        ctlAutoColor.GetData(blnColorInfoIsAutoInfo, objEditProgramKey.JobCommonConfiguration.ColorInfo.Mode)
        '設定反映
        objEditProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo = blnColorInfoIsAutoInfo

        '濃度関連項目
        Dim blnImageAdjustIsAutoExpo As Boolean = objEditProgramKey.JobCommonConfiguration.ImageAdjust.IsAutoExpo
        '濃度
        ctlDensity.GetData(objEditProgramKey.JobCommonConfiguration.ImageAdjust.Density)
        ' Background density fills the ground-adjust mode and the background density directly.
        ' Auto exposure goes through a local, which is seeded from the key and stored back on the
        ' next assignment.
        Call ctlBackDensity.GetData(objEditProgramKey.JobCommonConfiguration.ImageAdjust.GroundAdjustmentMode, blnImageAdjustIsAutoExpo, objEditProgramKey.JobCommonConfiguration.ImageAdjust.BackGroundDensity)
        '設定反映
        objEditProgramKey.JobCommonConfiguration.ImageAdjust.IsAutoExpo = blnImageAdjustIsAutoExpo

        'プログラム機能設定　原稿設定
        ctlOrientation.GetData(objEditProgramKey.ScanConfiguration.OriginalOrientation.Direction)
        ' The binding auto flag and enable flag are seeded from the key and round-trip through
        ' ctlBindDirection with the direction, then are stored back as a pair.
        Dim blnBindIsAutoInfo As Boolean = objEditProgramKey.ScanConfiguration.Bind.IsAutoInfo
        Dim blnBindIsEnable As Boolean = objEditProgramKey.ScanConfiguration.Bind.IsEnable
        ctlBindDirection.GetData(blnBindIsAutoInfo, objEditProgramKey.ScanConfiguration.Bind.Direction, blnBindIsEnable)
        objEditProgramKey.ScanConfiguration.Bind.IsAutoInfo = blnBindIsAutoInfo
        objEditProgramKey.ScanConfiguration.Bind.IsEnable = blnBindIsEnable

        ctlSpecial.GetData(objEditProgramKey.ScanConfiguration.SpecialOriginModeType)
        ' The thick-paper flag is the direct return value of GetData, called without arguments.
        objEditProgramKey.ScanConfiguration.IsThick = ctlThick.GetData
        Dim BookCopyIsEnable As Boolean = objEditProgramKey.ScanConfiguration.BookCopy.IsEnable
        ' The book-copy control also fills OriginalErase.Center. ctlErase later receives the whole
        ' OriginalErase object, so both calls touch the erase settings, and this one runs first.
        ctlBookCopy.GetData(BookCopyIsEnable, objEditProgramKey.ScanConfiguration.BookCopy.BookCopyType, objEditProgramKey.ScanConfiguration.BookCopy.Bind, objEditProgramKey.ScanConfiguration.OriginalErase.Center)
        objEditProgramKey.ScanConfiguration.BookCopy.IsEnable = BookCopyIsEnable

        objEditProgramKey.ScanConfiguration.IsWhitePaperRemoval = ctlWhitePaperRemoval.GetData()
        objEditProgramKey.ScanConfiguration.IsDividedReading = ctlDividedReading.GetData()

        ' The done-stamp flag is read only on devices that are not A4 devices. On A4 devices
        ' IsDoneStamp keeps whatever value the key already held.
        If Not myDeviceInfo.IsA4Device() Then
            objEditProgramKey.ScanConfiguration.IsDoneStamp = ctlStamp.GetData()
        End If

        '領域消去
        ctlErase.GetData(objEditProgramKey.ScanConfiguration.OriginalErase)

        ' strControlValue is the shared scratch value for every fine-adjust direction and for the
        ' user stamp read below. Each GetData call into it must assign it, or the test that follows
        ' sees the previous control's result.
        Dim strControlValue As String = ""

        ' プログラム機能設定 ジョブ付加機能 印字設定
        objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable = ctlOverLay_D.GetData()
        ' The date-stamp detail controls are read only while the date stamp is enabled. When it is
        ' disabled, the stored format, colour, font, position and adjust values are left untouched
        ' rather than cleared.
        If objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable Then
            ' 日付スタンプ
            ctlOverLay_D_DateFormat.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.DateType)
            ctlOverLay_D_TimeFormat.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.TimeType)
            ctlOverLay_D_PrintPage.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.Only1stPage)
            ctlOverLay_D_Color.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.Color)
            ctlOverLay_D_FontSize.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.CharacterPoint)
            ctlOverLay_D_FontType.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.CharacterType)
            ctlOverLay_D_PrintPos.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.Position)

            '微調整
            'LR
            ctlOverLay_D_SetAdjustLR.GetData(strControlValue)
            ' The adjust control reports its direction as a string. The text
            ' Convert.ToString(False) gives ("False"), or an empty string, means no horizontal
            ' adjustment: only IsEnable is cleared, and Direction and Value keep their old
            ' contents. Any other text is stored as the direction, and then the amount is read.
            ' For example, a result of "False" disables the adjustment without reading
            ' ctlOverLay_D_AmountAdjustLR.
            If strControlValue = Convert.ToString(False) OrElse strControlValue = "" Then
                objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.IsEnable = False
            Else
                objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.IsEnable = True
                objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction = strControlValue
                ctlOverLay_D_AmountAdjustLR.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value)
            End If
            'TB
            ctlOverLay_D_SetAdjustTB.GetData(strControlValue)
            ' The vertical adjust follows the same rule as the horizontal one and reuses
            ' strControlValue. The horizontal result is still in the variable when
            ' ctlOverLay_D_SetAdjustTB.GetData is called.
            If strControlValue = Convert.ToString(False) OrElse strControlValue = "" Then
                objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.IsEnable = False
            Else
                objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.IsEnable = True
                objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction = strControlValue
                ctlOverLay_D_AmountAdjustTB.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value)
            End If
        End If

        ' ページスタンプ
        objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.IsEnable = ctlOverLay_P.GetData()
        ' The page-stamp settings follow the same gate: the start page, chapter, kind, colour,
        ' font and position are copied only while the page stamp is enabled.
        If objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.IsEnable Then
            ctlOverLay_P_StartPage.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.StartPage)
            ctlOverLay_P_StartChapter.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.StartChapter)
            ctlOverLay_P_PageKind.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Type)
            ctlOverLay_P_Color.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Color)
            ctlOverLay_P_FontSize.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.CharacterPoint)
            ctlOverLay_P_FontType.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.CharacterType)
            ctlOverLay_P_PrintPos.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Position)

            '微調整
            'LR
            ctlOverLay_P_SetAdjustLR.GetData(strControlValue)
            ' A value of "False" or an empty string disables horizontal adjust for the page stamp
            ' and skips the amount control. Any other value becomes the direction.
            If strControlValue = Convert.ToString(False) OrElse strControlValue = "" Then
                objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.IsEnable = False
            Else
                objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.IsEnable = True
                objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction = strControlValue
                ctlOverLay_P_AmountAdjustLR.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value)
            End If
            'TB
            ctlOverLay_P_SetAdjustTB.GetData(strControlValue)
            ' The vertical page-stamp adjust uses the same test, again on the shared
            ' strControlValue.
            If strControlValue = Convert.ToString(False) OrElse strControlValue = "" Then
                objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.IsEnable = False
            Else
                objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.IsEnable = True
                objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction = strControlValue
                ctlOverLay_P_AmountAdjustTB.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value)
            End If
        End If

        'スタンプ/合成
        objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.IsEnable = ctlOverLay_S.GetData()
        ' Every stamp/composite setting, including the user stamp file ID, is read only while the
        ' stamp is enabled.
        If objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.IsEnable Then
            ctlOverLay_S_TypeSelect.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.TypeSelect)
            ' The user stamp type is read into the shared string before the built-in stamp type
            ' and other attributes.
            ctlOverLay_S_StampTypeUser.GetData(strControlValue)
            ' Only Nothing leaves DownloadFileID unchanged. An empty string is not Nothing, so it
            ' is still stored as the ID.
            If Not strControlValue Is Nothing Then
                objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.DownloadFileID = strControlValue
            End If

            ctlOverLay_S_StampType.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Type)
            ctlOverLay_S_Color.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Color)
            ctlOverLay_S_PrintPage.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Only1stPage)
            ctlOverLay_S_FontSize.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize)
            ctlOverLay_S_PrintPos.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Position)

            '微調整
            'LR
            ctlOverLay_S_SetAdjustLR.GetData(strControlValue)
            ' The stamp's horizontal adjust follows the date and page stamp rule: "False" or an
            ' empty string disables it, and anything else becomes the direction before the amount
            ' is read.
            If strControlValue = Convert.ToString(False) OrElse strControlValue = "" Then
                objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.IsEnable = False
            Else
                objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.IsEnable = True
                objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction = strControlValue
                ctlOverLay_S_AmountAdjustLR.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value)
            End If
            'TB
            ctlOverLay_S_SetAdjustTB.GetData(strControlValue)
            ' The vertical stamp adjust is the last user of strControlValue in this method.
            If strControlValue = Convert.ToString(False) OrElse strControlValue = "" Then
                objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.IsEnable = False
            Else
                objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.IsEnable = True
                objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction = strControlValue
                ctlOverLay_S_AmountAdjustTB.GetData(objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value)
            End If
        End If

        'ヘッダ/フッダースタンプ/合成（ID値）
        Dim printHFStampIsEnable As Boolean = objEditProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable
        ' The header/footer enable flag is seeded from the key, round-trips with the ID through
        ' ctlHeaderFooter, and is stored back on the next line. Unlike the stamps above, this flag
        ' is outside any enable gate.
        ctlHeaderFooter.GetData(printHFStampIsEnable, objEditProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.HeaderFooterID)
        objEditProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable = printHFStampIsEnable
    End Sub

    ''' <summary>
    ''' 詳細パネルの入力を有効にするか設定する
    ''' </summary>
    ''' <param name="blnEnabled">詳細パネルを入力可能とする場合</param>
    Private Sub SetEnableSetting(ByVal blnEnabled As Boolean)
        ' The enabled state uses normal window colours and grid lines. The disabled state switches
        ' to control-background and dark text colours, so the list looks greyed even before
        ' Enabled changes.
        If blnEnabled = True Then
            ' 設定値を有効にする
            Me.lstSetting.BackColor = System.Drawing.SystemColors.Window
            Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
            Me.lstSetting.GridLines = True
            ' When enabling, the first row is selected if the list has rows and none is selected,
            ' so the detail view always has a current row.
            If Me.lstSetting.Items.Count > 0 AndAlso Me.lstSetting.SelectedItems.Count = 0 Then
                Me.lstSetting.Items(0).Selected = True
            End If
        Else
            ' 設定値を無効にする
            Me.lstSetting.BackColor = System.Drawing.SystemColors.Control
            Me.lstSetting.ForeColor = System.Drawing.SystemColors.ControlDark
            Me.lstSetting.GridLines = False
            ' When disabling, only the first entry of SelectedItems is deselected. If nothing was
            ' selected, the first row is selected instead.
            If Me.lstSetting.SelectedItems.Count > 0 Then
                Me.lstSetting.SelectedItems(0).Selected = False
            Else
                Me.lstSetting.Items(0).Selected = True
            End If
        End If
        ' The title, list and detail panel receive the same flag after the colour changes. Input
        ' is therefore blocked or allowed for all three together.
        Me.lblTitle.Enabled = blnEnabled
        Me.lstSetting.Enabled = blnEnabled
        Me.pnlSetting.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' 表示文言取得
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDisplayData(ByVal enmType As CConst.TypeProgramKey) As String
        ' A type not listed in the Select Case returns this empty string.
        Dim strRet As String = ""

        Select Case enmType
            Case CConst.TypeProgramKey.ctlResolution
                strRet = ctlResolution.GetValue()
            Case CConst.TypeProgramKey.ctlFaxResolution
                strRet = ctlFaxResolution.GetValue()
            Case CConst.TypeProgramKey.ctlFileFormat
                strRet = ctlFileFormat.GetValue()
            Case CConst.TypeProgramKey.ctlSearchablepdf
                strRet = ctlSearchablepdf.GetValue()
            Case CConst.TypeProgramKey.ctlPdf_A
                strRet = ctlPdf_A.GetValue()
            Case CConst.TypeProgramKey.ctlLinearizedPdf
                strRet = ctlLinearizedPdf.GetValue()
            Case CConst.TypeProgramKey.ctlSignatureSetting
                strRet = ctlSignatureSetting.GetValue()
            Case CConst.TypeProgramKey.ctlOfficeOpenXml
                strRet = ctlOfficeOpenXml.GetValue()
            Case CConst.TypeProgramKey.ctlDuplexMode
                strRet = ctlDuplexMode.GetValue()
            Case CConst.TypeProgramKey.ctlOriginalImage
                strRet = ctlOriginalImage.GetValue()
            Case CConst.TypeProgramKey.ctlAutoColor
                strRet = ctlAutoColor.GetValue()
            Case CConst.TypeProgramKey.ctlDensity
                strRet = ctlDensity.GetValue()
            Case CConst.TypeProgramKey.ctlBackDensity
                strRet = ctlBackDensity.GetValue()
            Case CConst.TypeProgramKey.ctlBrightness
                strRet = ctlBrightness.GetValue()
            Case CConst.TypeProgramKey.ctlDespeckleOriginMode
                strRet = ctlDespeckleOriginMode.GetValue()
            Case CConst.TypeProgramKey.ctlSize
                strRet = ctlSize.GetValue()
            Case CConst.TypeProgramKey.ctlOrientation
                strRet = ctlOrientation.GetValue()
            Case CConst.TypeProgramKey.ctlFillImage
                strRet = ctlFillImage.GetValue()
            Case CConst.TypeProgramKey.ctlBindDirection
                strRet = ctlBindDirection.GetValue()
            Case CConst.TypeProgramKey.ctlSpecial
                strRet = ctlSpecial.GetValue()
            Case CConst.TypeProgramKey.ctlThick
                strRet = ctlThick.GetValue()
            Case CConst.TypeProgramKey.ctlBookCopy
                strRet = ctlBookCopy.GetValue()
            Case CConst.TypeProgramKey.ctlWhitePaperRemoval
                strRet = ctlWhitePaperRemoval.GetValue()
            Case CConst.TypeProgramKey.ctlThinPaperOriginMode
                strRet = ctlThinPaperOriginMode.GetValue()
            Case CConst.TypeProgramKey.ctlPageCopy
                strRet = ctlPageCopy.GetValue()
            Case CConst.TypeProgramKey.ctlZoom
                strRet = ctlZoom.GetValue()
            Case CConst.TypeProgramKey.ctlDividedReading
                strRet = ctlDividedReading.GetValue()
            Case CConst.TypeProgramKey.ctlNegPosReverse
                strRet = ctlNegPosReverse.GetValue()
            Case CConst.TypeProgramKey.ctlNoImageAreaErase
                strRet = ctlNoImageAreaErase.GetValue()
            Case CConst.TypeProgramKey.ctlErase
                strRet = ctlErase.GetValue()
            Case CConst.TypeProgramKey.ctlStamp
                strRet = ctlStamp.GetValue()
            Case CConst.TypeProgramKey.ctlStampComposit
                strRet = ctlStampComposit.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D
                strRet = ctlOverLay_D.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat
                strRet = ctlOverLay_D_DateFormat.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat
                strRet = ctlOverLay_D_TimeFormat.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage
                strRet = ctlOverLay_D_PrintPage.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_Color
                strRet = ctlOverLay_D_Color.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_FontSize
                strRet = ctlOverLay_D_FontSize.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_FontType
                strRet = ctlOverLay_D_FontType.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos
                strRet = ctlOverLay_D_PrintPos.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR
                strRet = ctlOverLay_D_SetAdjustLR.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                ' The amount is taken from the live control only when the matching set-adjust
                ' control does not report "False". Otherwise the text comes from the horizontal
                ' value stored in myOriginalProgramKey. For example, when the set-adjust control
                ' reports "False", the original key's DateStamp horizontal value is shown rather
                ' than the amount control's text.
                If ctlOverLay_D_SetAdjustLR.GetValue() <> Convert.ToString(False) Then
                    strRet = ctlOverLay_D_AmountAdjustLR.GetValue()
                Else
                    strRet = Me.myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB
                strRet = ctlOverLay_D_SetAdjustTB.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                ' Same fallback for the date stamp's vertical amount: "False" from
                ' ctlOverLay_D_SetAdjustTB selects the value stored in myOriginalProgramKey.
                If ctlOverLay_D_SetAdjustTB.GetValue() <> Convert.ToString(False) Then
                    strRet = ctlOverLay_D_AmountAdjustTB.GetValue()
                Else
                    strRet = Me.myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_P
                strRet = ctlOverLay_P.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_StartPage
                strRet = ctlOverLay_P_StartPage.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter
                strRet = ctlOverLay_P_StartChapter.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_PageKind
                strRet = ctlOverLay_P_PageKind.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_Color
                strRet = ctlOverLay_P_Color.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_FontSize
                strRet = ctlOverLay_P_FontSize.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_FontType
                strRet = ctlOverLay_P_FontType.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos
                strRet = ctlOverLay_P_PrintPos.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR
                strRet = ctlOverLay_P_SetAdjustLR.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                ' The page stamp's horizontal amount falls back to myOriginalProgramKey's stored
                ' value while its set-adjust control reports "False".
                If ctlOverLay_P_SetAdjustLR.GetValue() <> Convert.ToString(False) Then
                    strRet = ctlOverLay_P_AmountAdjustLR.GetValue()
                Else
                    strRet = Me.myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB
                strRet = ctlOverLay_P_SetAdjustTB.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                ' The page stamp's vertical amount uses the same fallback to the original key's
                ' stored vertical value.
                If ctlOverLay_P_SetAdjustTB.GetValue() <> Convert.ToString(False) Then
                    strRet = ctlOverLay_P_AmountAdjustTB.GetValue()
                Else
                    strRet = Me.myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S
                strRet = ctlOverLay_S.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect
                strRet = ctlOverLay_S_TypeSelect.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser
                strRet = ctlOverLay_S_StampTypeUser.GetValue()
                ' When the user-stamp control returns Nothing, the download file ID from
                ' myOriginalProgramKey is shown instead. This parallels GUIToObject, which keeps
                ' the stored ID in the same case.
                If strRet Is Nothing Then
                    strRet = Me.myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.DownloadFileID
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S_StampType
                strRet = ctlOverLay_S_StampType.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_Color
                strRet = ctlOverLay_S_Color.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage
                strRet = ctlOverLay_S_PrintPage.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_FontSize
                strRet = ctlOverLay_S_FontSize.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos
                strRet = ctlOverLay_S_PrintPos.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR
                strRet = ctlOverLay_S_SetAdjustLR.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                ' The stamp's horizontal amount falls back to the original key's value while the
                ' set-adjust control reports "False".
                If ctlOverLay_S_SetAdjustLR.GetValue() <> Convert.ToString(False) Then
                    strRet = ctlOverLay_S_AmountAdjustLR.GetValue()
                Else
                    strRet = Me.myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB
                strRet = ctlOverLay_S_SetAdjustTB.GetValue()
            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                ' The stamp's vertical amount uses the same fallback as its horizontal
                ' counterpart.
                If ctlOverLay_S_SetAdjustTB.GetValue() <> Convert.ToString(False) Then
                    strRet = ctlOverLay_S_AmountAdjustTB.GetValue()
                Else
                    strRet = Me.myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value
                End If
            Case CConst.TypeProgramKey.ctlHeaderFooter
                strRet = ctlHeaderFooter.GetValue()
        End Select

        ' The result is the control's display text, the original key's stored value in the
        ' fallback cases, or the empty default when no case matched.
        Return strRet
    End Function
End Class
End Namespace
