' Moves the user to the first validation error on the scan program-key settings form. It reads the
' first item of Validater.ErrorLists and picks the setting control that shows that error's program
' key. It then hands that control's Tag to SelectListRow to select the setting's row, and gives
' focus to one inner part of the control. SelectListRow, the validator and the ctl* controls live
' elsewhere in the partial FScanSetting class. Only the first error is acted on here; any later
' entries in the list are ignored.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports ConstPG = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.PROGRAM_KEY

Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

#Region "Private Methods"

    ''' <summary>
    ''' SetFocusErrorControl
    ''' </summary>
    ''' <remarks>Bug #57366 Start</remarks>
    Private Sub SetFocusErrorControl()

        ' Only index 0 of ErrorLists is examined, so the list must hold at least one entry when
        ' this runs; on an empty list the indexer fails before any case is reached. The item is
        ' cast to ErrorListItem, and its ErrorItem_PROGRAM_KEY chooses the branch. A key that
        ' matches no case falls out of the Select with no row selected and focus unchanged.
        Select Case CType(Validater.ErrorLists(0), ErrorListItem).ErrorItem_PROGRAM_KEY

            ' Scan Configuration
            Case ConstPG.ScanConfiguration_Resolution_Dpi_X, _
                 ConstPG.ScanConfiguration_Resolution_Dpi_Y, _
                 ConstPG.ScanConfiguration_Resolution_Type
                ' Every branch follows the same two steps. First the control's Tag, turned into a
                ' string, is handed to SelectListRow to choose that setting's row. Then one inner
                ' part of the control is focused. The three resolution keys (X dpi, Y dpi and
                ' type) all land on the same resolution combo box. Focus returns a Boolean that is
                ' ignored here, so if the part cannot take focus the call simply has no effect.
                SelectListRow(Convert.ToString(ctlResolution.Tag))
                ctlResolution.cmbData.Focus()

            ' Fax resolution has its own control and row, separate from the scan resolution
            ' control above.
            Case ConstPG.ScanConfiguration_FaxResolution_Type
                SelectListRow(Convert.ToString(ctlFaxResolution.Tag))
                ctlFaxResolution.cmbData.Focus()

            ' The file format control is the target of three different keys in this method: file
            ' format and output page mode go to its combo box, and page mode goes to its page unit
            ' text box.
            Case ConstPG.ScanConfiguration_FileFormat
                SelectListRow(Convert.ToString(ctlFileFormat.Tag))
                ctlFileFormat.cmbData.Focus()

            ' Output page mode has no control of its own here. It reuses the file format row and
            ' combo box, so an error in either key puts the user in the same place.
            Case ConstPG.ScanConfiguration_OutputPageMode
                SelectListRow(Convert.ToString(ctlFileFormat.Tag))
                ctlFileFormat.cmbData.Focus()

            Case ConstPG.ScanConfiguration_DuplexMode, _
                 ConstPG.ScanConfiguration_CoverAndDuplex
                SelectListRow(Convert.ToString(ctlDuplexMode.Tag))

                ' Duplex mode and cover-and-duplex focus the whole control rather than a named
                ' inner part, leaving the control to decide which of its children receives focus.
                ctlDuplexMode.Focus()

            Case ConstPG.ScanConfiguration_OriginalImage_Type
                SelectListRow(Convert.ToString(ctlOriginalImage.Tag))

                ctlOriginalImage.cmbData.Focus()

            ' Any of the five original-size keys (auto detection, size code, both dimensions and
            ' feed direction) selects the single size row.
            Case ConstPG.ScanConfiguration_OriginalSize_AutoInfo, _
                 ConstPG.ScanConfiguration_OriginalSize_SizeCode, _
                 ConstPG.ScanConfiguration_OriginalSize_Dimension_X, _
                 ConstPG.ScanConfiguration_OriginalSize_Dimension_Y, _
                 ConstPG.ScanConfiguration_OriginalSize_FeedDirection

                SelectListRow(Convert.ToString(ctlSize.Tag))

                ' Unlike most branches, the choice of inner field is left to the size control's
                ' own SetFocusErrorControl. That is because one control covers all five size keys,
                ' and this method cannot name one field for all of them.
                ctlSize.SetFocusErrorControl()

            ' The auto colour control serves two keys. The auto flag goes to its check box here,
            ' and the mode goes to its combo box in the next branch; both branches select the same
            ' row.
            Case ConstPG.JobCommonConfiguration_ColorInfo_AutoInfo
                SelectListRow(Convert.ToString(ctlAutoColor.Tag))
                ctlAutoColor.chkData_Acs.Focus()

            Case ConstPG.JobCommonConfiguration_ColorInfo_Mode
                SelectListRow(Convert.ToString(ctlAutoColor.Tag))
                ctlAutoColor.cmbData.Focus()

            ' Auto exposure and density both land on one density combo box, so an error in either
            ' shows the same field.
            Case ConstPG.JobCommonConfiguration_ImageAdjust_AutoExpo, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Density
                SelectListRow(Convert.ToString(ctlDensity.Tag))

                ctlDensity.cmbData.Focus()

            Case ConstPG.JobCommonConfiguration_ImageAdjust_BackGroundDensity
                SelectListRow(Convert.ToString(ctlBackDensity.Tag))
                ctlBackDensity.cmbData.Focus()

            Case ConstPG.JobCommonConfiguration_ImageAdjust_Brightness
                SelectListRow(Convert.ToString(ctlBrightness.Tag))
                ctlBrightness.cmbData.Focus()

            ' The zoom control is split three ways under one row: the auto flag goes to the check
            ' box, the X ratio to txtX and the Y ratio to txtY.
            Case ConstPG.ScanConfiguration_Zoom_AutoInfo
                SelectListRow(Convert.ToString(ctlZoom.Tag))
                ctlZoom.chkData_Acs.Focus()

            Case ConstPG.ScanConfiguration_Zoom_XYZoom_X
                SelectListRow(Convert.ToString(ctlZoom.Tag))
                ctlZoom.txtX.Focus()

            Case ConstPG.ScanConfiguration_Zoom_XYZoom_Y
                SelectListRow(Convert.ToString(ctlZoom.Tag))

                ctlZoom.txtY.Focus()

            Case ConstPG.ScanConfiguration_OriginalOrientation_Direction
                SelectListRow(Convert.ToString(ctlOrientation.Tag))
                ' Orientation, like duplex mode and the special original mode below, focuses the
                ' whole control instead of a named part.
                ctlOrientation.Focus()

            Case ConstPG.ScanConfiguration_FullRangeImage
                SelectListRow(Convert.ToString(ctlFillImage.Tag))

                ctlFillImage.chkData_Acs.Focus()

            Case ConstPG.ScanConfiguration_Bind_AutoInfo, _
                 ConstPG.ScanConfiguration_Bind_Direction, _
                 ConstPG.ScanConfiguration_Bind_Value
                SelectListRow(Convert.ToString(ctlBindDirection.Tag))
                ' All three bind keys (auto, direction and value) go to the enable check box, not
                ' to the direction or value field itself.
                ctlBindDirection.chkEnabled_Acs.Focus()

            Case ConstPG.ScanConfiguration_SpecialOriginModeType
                SelectListRow(Convert.ToString(ctlSpecial.Tag))
                ctlSpecial.Focus()

            Case ConstPG.ScanConfiguration_Thick
                SelectListRow(Convert.ToString(ctlThick.Tag))
                ctlThick.chkData_Acs.Focus()

            Case ConstPG.ScanConfiguration_BookCopy_Enable,
                   ConstPG.ScanConfiguration_BookCopy_BookCopyType,
                   ConstPG.ScanConfiguration_BookCopy_Bind
                SelectListRow(Convert.ToString(ctlBookCopy.Tag))
                ' Book copy enable, type and bind all focus the enable check box. The same
                ' ctlBookCopy control is also the target of the erase-center key further down.
                ctlBookCopy.chkEnabled_Acs.Focus()

            Case ConstPG.ScanConfiguration_DividedReading
                SelectListRow(Convert.ToString(ctlDividedReading.Tag))
                ctlDividedReading.chkData_Acs.Focus()

            Case ConstPG.ScanConfiguration_NegPosReverse
                SelectListRow(Convert.ToString(ctlNegPosReverse.Tag))
                ctlNegPosReverse.chkData_Acs.Focus()

            Case ConstPG.ScanConfiguration_NoImageAreaErase
                SelectListRow(Convert.ToString(ctlNoImageAreaErase.Tag))
                ctlNoImageAreaErase.chkData_Acs.Focus()

            Case ConstPG.ScanConfiguration_DoneStamp
                SelectListRow(Convert.ToString(ctlStamp.Tag))
                ctlStamp.chkData_Acs.Focus()

            Case ConstPG.ScanConfiguration_PdfMergeType
                ' The PDF merge type key is shown through ctlStampComposit. The row and combo box
                ' of that control are used, even though the control's name does not follow the
                ' key.
                SelectListRow(Convert.ToString(ctlStampComposit.Tag))
                ctlStampComposit.cmbData.Focus()

                '// Det Setting
            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_Enable
                ' The date stamp keys map one to one onto the ctlOverLay_D family, each with its
                ' own row. The enable flag goes to a check box, and most of the other keys go to
                ' combo boxes.
                SelectListRow(Convert.ToString(ctlOverLay_D.Tag))
                ctlOverLay_D.chkData_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_Only1stPage
                SelectListRow(Convert.ToString(ctlOverLay_D_PrintPage.Tag))
                ctlOverLay_D_PrintPage.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_DateType
                SelectListRow(Convert.ToString(ctlOverLay_D_DateFormat.Tag))
                ctlOverLay_D_DateFormat.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_TimeType
                SelectListRow(Convert.ToString(ctlOverLay_D_TimeFormat.Tag))
                ctlOverLay_D_TimeFormat.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_CharacterPoint
                SelectListRow(Convert.ToString(ctlOverLay_D_FontSize.Tag))
                ctlOverLay_D_FontSize.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_CharacterType
                SelectListRow(Convert.ToString(ctlOverLay_D_FontType.Tag))
                ctlOverLay_D_FontType.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_Position
                SelectListRow(Convert.ToString(ctlOverLay_D_PrintPos.Tag))
                ctlOverLay_D_PrintPos.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Enable, _
                 ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Direction
                ' Horizontal enable and direction share one combo box. The amount is a separate
                ' control with its own row, so the value key is handled in the next branch.
                SelectListRow(Convert.ToString(ctlOverLay_D_SetAdjustLR.Tag))
                ctlOverLay_D_SetAdjustLR.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Value
                SelectListRow(Convert.ToString(ctlOverLay_D_AmountAdjustLR.Tag))
                ' For the amount controls the focus target is lblTitle_Acs rather than an input
                ' field. The same pattern repeats for the vertical amount here and for the page
                ' stamp and stamp groups below.
                ctlOverLay_D_AmountAdjustLR.lblTitle_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Enable, _
                 ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Direction
                SelectListRow(Convert.ToString(ctlOverLay_D_SetAdjustTB.Tag))
                ctlOverLay_D_SetAdjustTB.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Value
                SelectListRow(Convert.ToString(ctlOverLay_D_AmountAdjustTB.Tag))
                ctlOverLay_D_AmountAdjustTB.lblTitle_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_Color
                SelectListRow(Convert.ToString(ctlOverLay_D_Color.Tag))
                ctlOverLay_D_Color.cmbData.Focus()

                '// Page Setting
            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_Enable
                ' Page stamp keys use the ctlOverLay_P family in the same way as the date stamp
                ' group. The difference is that start page and start chapter are typed values, so
                ' those two focus txtData instead of a combo box.
                SelectListRow(Convert.ToString(ctlOverLay_P.Tag))
                ctlOverLay_P.chkData_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_Type
                SelectListRow(Convert.ToString(ctlOverLay_P_PageKind.Tag))
                ctlOverLay_P_PageKind.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_StartPage
                SelectListRow(Convert.ToString(ctlOverLay_P_StartPage.Tag))
                ctlOverLay_P_StartPage.txtData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_StartChapter
                SelectListRow(Convert.ToString(ctlOverLay_P_StartChapter.Tag))
                ctlOverLay_P_StartChapter.txtData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_Position
                SelectListRow(Convert.ToString(ctlOverLay_P_PrintPos.Tag))
                ctlOverLay_P_PrintPos.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Enable, _
                ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Direction
                SelectListRow(Convert.ToString(ctlOverLay_P_SetAdjustLR.Tag))
                ctlOverLay_P_SetAdjustLR.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Value
                SelectListRow(Convert.ToString(ctlOverLay_P_AmountAdjustLR.Tag))
                ctlOverLay_P_AmountAdjustLR.lblTitle_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Enable, _
                 ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Direction
                SelectListRow(Convert.ToString(ctlOverLay_P_SetAdjustTB.Tag))
                ctlOverLay_P_SetAdjustTB.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Value
                SelectListRow(Convert.ToString(ctlOverLay_P_AmountAdjustTB.Tag))
                ctlOverLay_P_AmountAdjustTB.lblTitle_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_Color
                SelectListRow(Convert.ToString(ctlOverLay_P_Color.Tag))
                ctlOverLay_P_Color.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_CharacterPoint
                SelectListRow(Convert.ToString(ctlOverLay_P_FontSize.Tag))
                ctlOverLay_P_FontSize.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_CharacterType
                SelectListRow(Convert.ToString(ctlOverLay_P_FontType.Tag))
                ctlOverLay_P_FontType.cmbData.Focus()

                '// Stamp
            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_Enable
                ' Stamp keys use the ctlOverLay_S family with one row per control, following the
                ' date and page stamp layout.
                SelectListRow(Convert.ToString(ctlOverLay_S.Tag))
                ctlOverLay_S.chkData_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_Only1stPage
                SelectListRow(Convert.ToString(ctlOverLay_S_PrintPage.Tag))
                ctlOverLay_S_PrintPage.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_TypeSelect
                SelectListRow(Convert.ToString(ctlOverLay_S_TypeSelect.Tag))
                ctlOverLay_S_TypeSelect.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_DownloadFileID
                ' Two keys pick the stamp itself, each with its own control and row. The
                ' downloaded file ID goes to ctlOverLay_S_StampTypeUser, and the built-in type
                ' goes to ctlOverLay_S_StampType in the next branch.
                SelectListRow(Convert.ToString(ctlOverLay_S_StampTypeUser.Tag))
                ctlOverLay_S_StampTypeUser.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_Type
                SelectListRow(Convert.ToString(ctlOverLay_S_StampType.Tag))
                ctlOverLay_S_StampType.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_Position
                SelectListRow(Convert.ToString(ctlOverLay_S_PrintPos.Tag))
                ctlOverLay_S_PrintPos.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Enable, _
                 ConstPG.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Direction
                SelectListRow(Convert.ToString(ctlOverLay_S_SetAdjustLR.Tag))
                ctlOverLay_S_SetAdjustLR.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Value
                SelectListRow(Convert.ToString(ctlOverLay_S_AmountAdjustLR.Tag))
                ctlOverLay_S_AmountAdjustLR.lblTitle_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Enable, _
                 ConstPG.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Direction
                SelectListRow(Convert.ToString(ctlOverLay_S_SetAdjustTB.Tag))
                ctlOverLay_S_SetAdjustTB.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Value
                SelectListRow(Convert.ToString(ctlOverLay_S_AmountAdjustTB.Tag))
                ctlOverLay_S_AmountAdjustTB.lblTitle_Acs.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_CharacterSize
                SelectListRow(Convert.ToString(ctlOverLay_S_FontSize.Tag))
                ctlOverLay_S_FontSize.cmbData.Focus()

            Case ConstPG.PrintConfiguration_TextPrintInfo_Stamp_Color
                SelectListRow(Convert.ToString(ctlOverLay_S_Color.Tag))
                ctlOverLay_S_Color.cmbData.Focus()

            Case ConstPG.ScanConfiguration_OriginalErase_FrameErase, _
                 ConstPG.ScanConfiguration_OriginalErase_Top, _
                 ConstPG.ScanConfiguration_OriginalErase_Bottom, _
                 ConstPG.ScanConfiguration_OriginalErase_Left, _
                 ConstPG.ScanConfiguration_OriginalErase_Right
                ' Frame erase and the four edge amounts (top, bottom, left, right) all select the
                ' one erase row.
                SelectListRow(Convert.ToString(ctlErase.Tag))

                ' As in the size case, the exact field is chosen by the erase control's own
                ' SetFocusErrorControl, because five keys share this one control.
                ctlErase.SetFocusErrorControl()

            Case ConstPG.ScanConfiguration_OriginalErase_Center
                ' The center erase key does not use ctlErase. Its field sits inside ctlBookCopy,
                ' so the book copy row is selected and that control's ctlCenter child receives
                ' focus.
                SelectListRow(Convert.ToString(ctlBookCopy.Tag))

                ctlBookCopy.ctlCenter.Focus()

            Case ConstPG.ScanConfiguration_PageMode
                SelectListRow(Convert.ToString(ctlFileFormat.Tag))
                ' Page mode shares the file format row with file format and output page mode.
                ' Unlike those two, it goes to the txtPageUnit_Asc text box instead of the combo
                ' box.
                ctlFileFormat.txtPageUnit_Asc.Focus()

            ' This group lists colour, image adjust, two-up, mirror, PDF, Office XML, encryption,
            ' numbering and a few date and page stamp keys, with no statements after them. A match
            ' ends the Select at once, so for these keys no row is selected and focus stays where
            ' it was. The effect is the same as for a key not listed anywhere.
            Case ConstPG.JobCommonConfiguration_ColorInfo_BiColor, _
                 ConstPG.JobCommonConfiguration_ColorInfo_GlossMode, _
                 ConstPG.JobCommonConfiguration_ColorInfo_TextLevel, _
                 ConstPG.JobCommonConfiguration_ColorInfo_MonoColor_Mode, _
                 ConstPG.JobCommonConfiguration_ColorInfo_MonoColor_Color, _
                 ConstPG.JobCommonConfiguration_ColorInfo_BaseColor_Enable, _
                 ConstPG.JobCommonConfiguration_ColorInfo_BaseColor_Color, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Contrast, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Saturation, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Red, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Green, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Blue, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Hue, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_MonochromeDensity, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Sharpness, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Balance_Yellow, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Balance_Magenta, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Balance_Cyan, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_Balance_Black, _
                 ConstPG.JobCommonConfiguration_ImageAdjust_CreateMode, _
                 ConstPG.ScanConfiguration_TwoUp, _
                 ConstPG.ScanConfiguration_Mirror, _
                 ConstPG.ScanConfiguration_Searchablepdf, _
                 ConstPG.ScanConfiguration_OfficeOpenXml, _
                 ConstPG.ScanConfiguration_EncipherPdfSetting_EncipherLevel, _
                 ConstPG.ScanConfiguration_EncipherPdfSetting_OpenPassword, _
                 ConstPG.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_EnableAuthority, _
                 ConstPG.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ChangeAuthorizePassword, _
                 ConstPG.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitPrintLevel, _
                 ConstPG.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitChangeLevel, _
                 ConstPG.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ExtractImage, _
                 ConstPG.PrintConfiguration_TextPrintInfo_Numbering_Enable, _
                 ConstPG.PrintConfiguration_TextPrintInfo_Numbering_Only1stPage, _
                 ConstPG.PrintConfiguration_TextPrintInfo_Numbering_StartDocument, _
                 ConstPG.PrintConfiguration_TextPrintInfo_Numbering_Type, _
                 ConstPG.PrintConfiguration_TextPrintInfo_Numbering_Density, _
                 ConstPG.PrintConfiguration_TextPrintInfo_Numbering_Color, _
                 ConstPG.PrintConfiguration_TextPrintInfo_DateStamp_CharacterSize, _
                 ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_StampCover, _
                 ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_StampCopyInsert, _
                 ConstPG.PrintConfiguration_TextPrintInfo_PageStamp_StampBlankPageInsert

        End Select

    End Sub

#End Region
End Class
End Namespace
