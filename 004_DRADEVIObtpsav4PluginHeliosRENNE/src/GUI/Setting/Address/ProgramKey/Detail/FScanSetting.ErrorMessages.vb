' Routes each validation error in Define.Validater.ErrorLists to the form control that edits the
' setting it concerns, so SetErrorMessage can show the message at that control.
' SetErrorMessageControl walks the list in order and reads each item's program key. A Select Case
' then either passes the key over, or picks one control and hands that control's Tag string and
' the item to SetErrorMessage. Many keys share one control, so a single control can be the target
' of several error items in one pass. The list is only read here, so the validator must have
' filled it before this runs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Component
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Component.TabControl
Namespace GUI.Setting.Address.ProgramKey.Detail
    Partial Public Class FScanSetting
        Inherits System.Windows.Forms.Form

#Region "Private Method"

        ''' <summary>
        ''' Calls SetErrorMessage at most once per error item and returns nothing. Keys with no Case
        ''' below produce no call, and neither do the keys listed in the skip block. Only
        ''' Convert.ToString of a control's Tag is passed, never the control itself. The result
        ''' therefore depends on each control's Tag holding the string SetErrorMessage expects at
        ''' the moment of the call.
        ''' </summary>
        Private Sub SetErrorMessageControl()
            ' The bound Count - 1 is evaluated once, when the loop starts, so items added to
            ' ErrorLists while the loop runs are not visited. With an empty list the bound is -1
            ' and the body never runs. Items are handled in list order, so two errors for
            ' ctlFileFormat reach SetErrorMessage in the order the validator stored them.
            For intCounter As Integer = 0 To Define.Validater.ErrorLists.Count - 1
                ' DirectCast needs every element to be a Define.ErrorListItem, or it throws
                ' InvalidCastException. An element that is Nothing casts to Nothing, and reading
                ' its program key on the next line then throws NullReferenceException.
                Dim ErrorItem = DirectCast(Define.Validater.ErrorLists(intCounter), Define.ErrorListItem)

                ' Select Case takes the first Case that matches, so a key listed in the skip block
                ' and again in a later Case would still be skipped. There is no Case Else, so an
                ' unlisted key falls out of the Select and the loop goes on to the next item with
                ' no message.
                Select Case ErrorItem.ErrorItem_PROGRAM_KEY

                    ' Keys from here through the page stamp blank page insert key are passed over.
                    ' Continue For jumps straight to the next error item, so errors on these
                    ' settings never reach a control on this form.
                    Case PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BiColor
                        Continue For
                    ' Every color info key in this block is skipped, except auto info and mode,
                    ' which are routed to ctlAutoColor further down.
                    Case PROGRAM_KEY.JobCommonConfiguration_ColorInfo_GlossMode
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ColorInfo_TextLevel
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ColorInfo_MonoColor_Mode
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ColorInfo_MonoColor_Color
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BaseColor_Enable
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BaseColor_Color
                        Continue For
                    ' Every image adjustment key here is skipped, including contrast, color
                    ' balance, sharpness and create mode. Only auto exposure, density, background
                    ' density and brightness are mapped further down.
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Contrast
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Saturation
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Red
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Green
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Blue
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Hue
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_MonochromeDensity
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Sharpness
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Yellow
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Magenta
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Cyan
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Black
                        Continue For
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_CreateMode
                        Continue For
                    ' The two-up and mirror scan keys are skipped like the color keys, so no
                    ' control here is tied to them.
                    Case PROGRAM_KEY.ScanConfiguration_TwoUp
                        Continue For
                    Case PROGRAM_KEY.ScanConfiguration_Mirror
                        Continue For
                    ' All six encrypted PDF keys, from the encipher level through the extract
                    ' image permission, are skipped, so an error on any of them shows nothing on
                    ' this form.
                    Case PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_EncipherLevel
                        Continue For
                    Case PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_OpenPassword
                        Continue For
                    Case PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_EnableAuthority
                        Continue For
                    Case PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ChangeAuthorizePassword
                        Continue For
                    Case PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitPrintLevel
                        Continue For
                    Case PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitChangeLevel
                        Continue For
                    Case PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ExtractImage
                        Continue For
                    ' Every numbering key is skipped: enable, first page only, start document,
                    ' type, density and color.
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Numbering_Enable
                        Continue For
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Numbering_Only1stPage
                        Continue For
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Numbering_StartDocument
                        Continue For
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Numbering_Type
                        Continue For
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Numbering_Density
                        Continue For
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Numbering_Color
                        Continue For
                    ' Only the character size key of the date stamp is skipped. The other date
                    ' stamp keys are mapped to their own controls further down, and the stamp
                    ' character size key is mapped as well.
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_CharacterSize
                        Continue For
                    ' Of the page stamp keys, only cover, copy insert and blank page insert are
                    ' skipped. Enable, type, start page, position and the rest are routed below.
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StampCover
                        Continue For
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StampCopyInsert
                        Continue For
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StampBlankPageInsert
                        Continue For
                        '***********************************************************************
                        ' Scan settings
                        '***********************************************************************
                    Case PROGRAM_KEY.ScanConfiguration_Resolution_Dpi_X,
                             PROGRAM_KEY.ScanConfiguration_Resolution_Dpi_Y,
                             PROGRAM_KEY.ScanConfiguration_Resolution_Type

                        ' An error on the X dpi, the Y dpi or the resolution type goes to
                        ' ctlResolution, so one control stands for all three keys. The Tag is read
                        ' at call time, so changing a control's Tag changes where the message is
                        ' attached.
                        SetErrorMessage(Convert.ToString(ctlResolution.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_FaxResolution_Type

                        ' Fax resolution has its own control, separate from ctlResolution, so a
                        ' fax resolution error is shown apart from the scan dpi errors.
                        SetErrorMessage(Convert.ToString(ctlFaxResolution.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_FileFormat

                        ' File format errors go to ctlFileFormat. Output page mode and page mode
                        ' below are sent to this same control, so a list holding one item for each
                        ' of these three keys gives three calls with ctlFileFormat's Tag.
                        SetErrorMessage(Convert.ToString(ctlFileFormat.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_OutputPageMode

                        ' Output page mode has no control of its own in this mapping and reuses
                        ' ctlFileFormat's Tag, as the file format key above does.
                        SetErrorMessage(Convert.ToString(ctlFileFormat.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_Searchablepdf

                        ' Searchable PDF and Office Open XML below each map a single key to a
                        ' control of their own.
                        SetErrorMessage(Convert.ToString(ctlSearchablepdf.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_OfficeOpenXml

                        SetErrorMessage(Convert.ToString(ctlOfficeOpenXml.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_DuplexMode,
                         PROGRAM_KEY.ScanConfiguration_CoverAndDuplex

                        ' Duplex mode and cover-and-duplex share ctlDuplexMode, so an error on
                        ' either shows at the same control.
                        SetErrorMessage(Convert.ToString(ctlDuplexMode.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_OriginalImage_Type

                        ' The original image type key is the only key routed to ctlOriginalImage.
                        SetErrorMessage(Convert.ToString(ctlOriginalImage.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_OriginalSize_AutoInfo,
                         PROGRAM_KEY.ScanConfiguration_OriginalSize_SizeCode,
                         PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_X,
                         PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_Y,
                         PROGRAM_KEY.ScanConfiguration_OriginalSize_FeedDirection

                        ' All five original size keys map to ctlSize: auto info, size code, X and
                        ' Y dimension, and feed direction. An error on just the Y dimension is
                        ' therefore shown at ctlSize too.
                        SetErrorMessage(Convert.ToString(ctlSize.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.JobCommonConfiguration_ColorInfo_AutoInfo,
                         PROGRAM_KEY.JobCommonConfiguration_ColorInfo_Mode

                        ' Color auto info and color mode are the only color keys routed here. The
                        ' other color info keys were skipped at the top of the Select, so they
                        ' never reach ctlAutoColor.
                        SetErrorMessage(Convert.ToString(ctlAutoColor.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                        ' Exposure
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_AutoExpo,
                         PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Density
                        ' Auto exposure and density share ctlDensity. Background density and
                        ' brightness below each have a control of their own.
                        SetErrorMessage(Convert.ToString(ctlDensity.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                        ' Background Density
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_BackGroundDensity
                        ' Background density and brightness are adjustment keys, yet unlike the
                        ' skipped ones (contrast, hue and the rest) they are routed, each to a
                        ' single control.
                        SetErrorMessage(Convert.ToString(ctlBackDensity.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                        ' Brightness
                    Case PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Brightness
                        SetErrorMessage(Convert.ToString(ctlBrightness.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_Zoom_AutoInfo,
                         PROGRAM_KEY.ScanConfiguration_Zoom_XYZoom_X,
                         PROGRAM_KEY.ScanConfiguration_Zoom_XYZoom_Y

                        ' Zoom auto info and both XY zoom factors go to ctlZoom.
                        SetErrorMessage(Convert.ToString(ctlZoom.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_OriginalOrientation_Direction

                        ' Orientation direction is the only key sent to ctlOrientation.
                        SetErrorMessage(Convert.ToString(ctlOrientation.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_FullRangeImage

                        ' The full range image key is routed to ctlFillImage. That pairing is made
                        ' only by this Case, since the names do not match.
                        SetErrorMessage(Convert.ToString(ctlFillImage.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_Bind_AutoInfo,
                         PROGRAM_KEY.ScanConfiguration_Bind_Direction,
                         PROGRAM_KEY.ScanConfiguration_Bind_Value

                        ' Bind auto info, bind direction and bind value all go to
                        ' ctlBindDirection, so the value error is shown at the direction control.
                        SetErrorMessage(Convert.ToString(ctlBindDirection.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_SpecialOriginModeType

                        ' The special original mode type goes to ctlSpecial, and the thick key
                        ' below to ctlThick, one key each.
                        SetErrorMessage(Convert.ToString(ctlSpecial.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_Thick

                        SetErrorMessage(Convert.ToString(ctlThick.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_BookCopy_Enable,
                         PROGRAM_KEY.ScanConfiguration_BookCopy_BookCopyType,
                         PROGRAM_KEY.ScanConfiguration_BookCopy_Bind

                        ' The three book copy keys go to ctlBookCopy. The original erase center
                        ' key further down is also sent to this control.
                        SetErrorMessage(Convert.ToString(ctlBookCopy.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_DividedReading
                        ' Divided reading, negative-positive reverse and no-image-area erase below
                        ' each map one key to one control.
                        SetErrorMessage(Convert.ToString(ctlDividedReading.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_NegPosReverse

                        SetErrorMessage(Convert.ToString(ctlNegPosReverse.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_NoImageAreaErase

                        SetErrorMessage(Convert.ToString(ctlNoImageAreaErase.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_DoneStamp

                        ' The done stamp key is routed to ctlStamp, not to any of the overlay
                        ' stamp controls that follow.
                        SetErrorMessage(Convert.ToString(ctlStamp.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_PdfMergeType

                        ' The PDF merge type key maps to ctlStampComposit. This Case is the only
                        ' link between that key and that control.
                        SetErrorMessage(Convert.ToString(ctlStampComposit.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    ' Date stamp keys map onto ctlOverLay_D controls. The enable key goes to the
                    ' base ctlOverLay_D, and each sub-setting goes to its own suffixed control.
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Enable
                        SetErrorMessage(Convert.ToString(ctlOverLay_D.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Only1stPage
                        ' The date stamp first page only key goes to the PrintPage control. The
                        ' page stamp has no such key mapped, but the stamp section below uses the
                        ' same pairing.
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_PrintPage.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_DateType
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_DateFormat.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_TimeType
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_TimeFormat.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_CharacterPoint
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_FontSize.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_CharacterType
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_FontType.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Position
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_PrintPos.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Enable,
                        PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Direction
                        ' For each overlay kind, horizontal enable and direction share the
                        ' SetAdjustLR control, while the horizontal value has a separate
                        ' AmountAdjustLR control. An error on the direction and one on the value
                        ' therefore land on two different controls.
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_SetAdjustLR.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Value
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_AmountAdjustLR.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Enable,
                         PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Direction
                        ' Vertical adjustment follows the same split as horizontal. Enable and
                        ' direction go to SetAdjustTB, and the value goes to AmountAdjustTB.
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_SetAdjustTB.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Value
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_AmountAdjustTB.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Color
                        SetErrorMessage(Convert.ToString(ctlOverLay_D_Color.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    ' Page stamp keys follow the date stamp pattern with ctlOverLay_P controls.
                    ' The three page stamp keys skipped at the top have no Case here.
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Enable
                        SetErrorMessage(Convert.ToString(ctlOverLay_P.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Type
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_PageKind.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StartPage
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_StartPage.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StartChapter
                        ' Start chapter has its own control, separate from start page, so the two
                        ' page stamp start errors are shown apart.
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_StartChapter.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Position
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_PrintPos.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Enable,
                         PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Direction
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_SetAdjustLR.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Value
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_AmountAdjustLR.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Enable,
                         PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Direction
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_SetAdjustTB.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Value
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_AmountAdjustTB.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Color
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_Color.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_CharacterPoint
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_FontSize.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_CharacterType
                        SetErrorMessage(Convert.ToString(ctlOverLay_P_FontType.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    ' Stamp keys use the ctlOverLay_S controls in the same way as the date and
                    ' page stamps.
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Enable
                        SetErrorMessage(Convert.ToString(ctlOverLay_S.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Only1stPage
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_PrintPage.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_TypeSelect
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_TypeSelect.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_DownloadFileID
                        ' The download file ID key goes to ctlOverLay_S_StampTypeUser, while the
                        ' stamp type key below goes to ctlOverLay_S_StampType. The two stamp type
                        ' controls therefore receive different keys.
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_StampTypeUser.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Type
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_StampType.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Position
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_PrintPos.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Enable,
                         PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Direction
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_SetAdjustLR.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Value
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_AmountAdjustLR.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Enable,
                         PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Direction
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_SetAdjustTB.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Value
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_AmountAdjustTB.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_CharacterSize
                        ' Unlike the date stamp, whose character size key is skipped, the stamp
                        ' character size key is routed, here to ctlOverLay_S_FontSize.
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_FontSize.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Color
                        SetErrorMessage(Convert.ToString(ctlOverLay_S_Color.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                    Case PROGRAM_KEY.ScanConfiguration_OriginalErase_FrameErase,
                         PROGRAM_KEY.ScanConfiguration_OriginalErase_Top,
                         PROGRAM_KEY.ScanConfiguration_OriginalErase_Bottom,
                         PROGRAM_KEY.ScanConfiguration_OriginalErase_Left,
                         PROGRAM_KEY.ScanConfiguration_OriginalErase_Right
                        ' Frame erase and the top, bottom, left and right erase widths all go to
                        ' ctlErase.
                        SetErrorMessage(Convert.ToString(ctlErase.Tag), DirectCast(ErrorItem, Define.ErrorListItem))
                    Case PROGRAM_KEY.ScanConfiguration_OriginalErase_Center
                        ' The center erase key goes to ctlBookCopy, not ctlErase, so its error
                        ' appears at the same control as the book copy errors.
                        SetErrorMessage(Convert.ToString(ctlBookCopy.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                        'print header footer
                    Case PROGRAM_KEY.PrintConfiguration_TextPrintInfo_HeaderFooterStamp_HeaderFooterID
                        ' The header and footer ID key is the only header and footer key mapped,
                        ' and it goes to ctlHeaderFooter.
                        SetErrorMessage(Convert.ToString(ctlHeaderFooter.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                        'Page mode
                    Case PROGRAM_KEY.ScanConfiguration_PageMode
                        ' Page mode is the third key sent to ctlFileFormat, after file format and
                        ' output page mode. Since the Select ends after this Case, a page mode
                        ' error goes only to that control.
                        SetErrorMessage(Convert.ToString(ctlFileFormat.Tag), DirectCast(ErrorItem, Define.ErrorListItem))

                End Select

            Next
        End Sub

#End Region

    End Class
End Namespace
