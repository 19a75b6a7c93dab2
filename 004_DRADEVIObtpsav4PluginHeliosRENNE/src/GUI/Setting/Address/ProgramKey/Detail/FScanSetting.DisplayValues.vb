' Maps each CConst.TypeProgramKey element of the scan setting form to one string, in two
' directions. GetDefaultData reads only the myOriginalProgramKey model: single fields are copied
' as they are, booleans become "True" or "False", and settings made of several fields are packed
' into one string by the matching control's CreateValueList. GetDisplayValue reads nothing from
' the model; it asks the matching control for its text through GetText, passing localized labels
' from myParameterInfo or CResource. Both methods switch on the same enum with no Case Else, so an
' element needs a Case in each to produce anything but an empty string.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Setting.Address.ProgramKey.Detail

Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

#Region "Operate Data"

    ''' <summary>
    ''' Get default data for Program Key
    ''' </summary>
    ''' <param name="enmType">Type of element for Program Key</param>
    ''' <returns>value of element</returns>
    Private Function GetDefaultData(ByVal enmType As CConst.TypeProgramKey) As String
        ' Starts empty and is returned unchanged when enmType matches no Case below. For example,
        ' ctlFillImage has a Case in GetDisplayValue but none here, so this method gives "" for
        ' it.
        Dim rtnValue As String = ""

        ' Each Case reads one branch of myOriginalProgramKey. Scan options come from
        ' ScanConfiguration, colour and image adjustment from JobCommonConfiguration, and overlay
        ' print options from PrintConfiguration.TextPrintInfo. Every access walks the whole
        ' property chain, so each object along it must be non-Nothing or a NullReferenceException
        ' is raised.
        Select Case enmType
            '■Scan Setting■
            Case CConst.TypeProgramKey.ctlResolution
                ' Single-field settings are copied straight across; no check or conversion is
                ' applied to the text here.
                rtnValue = myOriginalProgramKey.ScanConfiguration.Resolution.Type
            Case CConst.TypeProgramKey.ctlFaxResolution
                rtnValue = myOriginalProgramKey.ScanConfiguration.FaxResolution.Type
            Case CConst.TypeProgramKey.ctlFileFormat
                ' A setting spread over several model fields is packed by that element's own
                ' control through CreateValueList, so the layout of the resulting string is
                ' decided by the control, not by this method. Here file format and output page
                ' mode travel together.
                rtnValue = ctlFileFormat.CreateValueList(myOriginalProgramKey.ScanConfiguration.FileFormat, myOriginalProgramKey.ScanConfiguration.OutputPageMode)
            Case CConst.TypeProgramKey.ctlSearchablepdf
                ' Five fields make up the searchable PDF value in this argument order.
                ' IsOutlinePdf is read from ScanConfiguration itself rather than from the
                ' SearchablePdf object.
                rtnValue = ctlSearchablepdf.CreateValueList(myOriginalProgramKey.ScanConfiguration.SearchablePdf.IsEnable, myOriginalProgramKey.ScanConfiguration.SearchablePdf.SelectLanguage, myOriginalProgramKey.ScanConfiguration.SearchablePdf.IsDirectionCorrectionSetting, myOriginalProgramKey.ScanConfiguration.SearchablePdf.IsSearchablePdfAutoFileName, myOriginalProgramKey.ScanConfiguration.IsOutlinePdf)
            Case CConst.TypeProgramKey.ctlPdf_A
                rtnValue = myOriginalProgramKey.ScanConfiguration.Pdf_A
            Case CConst.TypeProgramKey.ctlLinearizedPdf
                ' Boolean flags go through Convert.ToString, which yields "True" or "False". On
                ' the display side the same element is shown with the setting / no-setting labels
                ' instead.
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsLinearizedPdf)
            Case CConst.TypeProgramKey.ctlSignatureSetting
                rtnValue = myOriginalProgramKey.ScanConfiguration.SignatureSetting.SignaturedValue
            Case CConst.TypeProgramKey.ctlOfficeOpenXml
                ' Office Open XML packs the OCR flag, language, output type and direction
                ' correction flag in that order.
                rtnValue = ctlOfficeOpenXml.CreateValueList(myOriginalProgramKey.ScanConfiguration.OfficeOpenXml.IsOcrEnable, myOriginalProgramKey.ScanConfiguration.OfficeOpenXml.SelectLanguage, myOriginalProgramKey.ScanConfiguration.OfficeOpenXml.OutputType, myOriginalProgramKey.ScanConfiguration.OfficeOpenXml.IsDirectionCorrectionSetting)
            Case CConst.TypeProgramKey.ctlDuplexMode
                ' Duplex mode packs the duplex flag together with the cover-and-duplex flag.
                rtnValue = ctlDuplexMode.CreateValueList(myOriginalProgramKey.ScanConfiguration.IsDuplexMode, myOriginalProgramKey.ScanConfiguration.IsCoverAndDuplex)
            Case CConst.TypeProgramKey.ctlOriginalImage
                rtnValue = myOriginalProgramKey.ScanConfiguration.OriginalImage.Type
            Case CConst.TypeProgramKey.ctlAutoColor
                ' Auto colour, density, background density and brightness are read from
                ' JobCommonConfiguration, not from ScanConfiguration. Auto colour packs the auto
                ' flag with the colour mode.
                rtnValue = ctlAutoColor.CreateValueList(myOriginalProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo, myOriginalProgramKey.JobCommonConfiguration.ColorInfo.Mode)
            Case CConst.TypeProgramKey.ctlDensity
                rtnValue = myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.Density
            Case CConst.TypeProgramKey.ctlBackDensity
                ' Background density passes the ground adjustment mode, the auto exposure flag and
                ' the background density level, in that order.
                rtnValue = ctlBackDensity.CreateValueList(myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.GroundAdjustmentMode, myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.IsAutoExpo, myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.BackGroundDensity)
            Case CConst.TypeProgramKey.ctlBrightness
                rtnValue = myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.Brightness
            Case CConst.TypeProgramKey.ctlDespeckleOriginMode
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsDespeckleOriginMode)
            Case CConst.TypeProgramKey.ctlSize
                ' Original size packs the auto flag, size code, feed direction, then the X and Y
                ' of Dimension, so a size code and explicit dimensions share one string.
                rtnValue = ctlSize.CreateValueList(myOriginalProgramKey.ScanConfiguration.OriginalSize.IsAutoInfo, myOriginalProgramKey.ScanConfiguration.OriginalSize.SizeCode, myOriginalProgramKey.ScanConfiguration.OriginalSize.FeedDirection, myOriginalProgramKey.ScanConfiguration.OriginalSize.Dimension.X, myOriginalProgramKey.ScanConfiguration.OriginalSize.Dimension.Y)
            Case CConst.TypeProgramKey.ctlOrientation
                rtnValue = myOriginalProgramKey.ScanConfiguration.OriginalOrientation.Direction
            Case CConst.TypeProgramKey.ctlBindDirection
                ' Bind direction packs the auto flag with the direction.
                rtnValue = ctlBindDirection.CreateValueList(myOriginalProgramKey.ScanConfiguration.Bind.IsAutoInfo, myOriginalProgramKey.ScanConfiguration.Bind.Direction)
            Case CConst.TypeProgramKey.ctlSpecial
                rtnValue = myOriginalProgramKey.ScanConfiguration.SpecialOriginModeType
            Case CConst.TypeProgramKey.ctlThick
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsThick)
            Case CConst.TypeProgramKey.ctlBookCopy
                ' Book copy passes OriginalErase.Center as its fourth value, so an erase setting
                ' feeds into this element as well as into ctlErase.
                rtnValue = ctlBookCopy.CreateValueList(myOriginalProgramKey.ScanConfiguration.BookCopy.IsEnable, myOriginalProgramKey.ScanConfiguration.BookCopy.BookCopyType, myOriginalProgramKey.ScanConfiguration.BookCopy.Bind, myOriginalProgramKey.ScanConfiguration.OriginalErase.Center)
            Case CConst.TypeProgramKey.ctlPageCopy
                ' Page copy reads the same three BookCopy fields as book copy but without the
                ' centre erase value.
                rtnValue = ctlPageCopy.CreateValueList(myOriginalProgramKey.ScanConfiguration.BookCopy.IsEnable, myOriginalProgramKey.ScanConfiguration.BookCopy.BookCopyType, myOriginalProgramKey.ScanConfiguration.BookCopy.Bind)
            Case CConst.TypeProgramKey.ctlWhitePaperRemoval
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsWhitePaperRemoval)
            Case CConst.TypeProgramKey.ctlThinPaperOriginMode
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsThinPaperOriginMode)
            Case CConst.TypeProgramKey.ctlZoom
                ' Zoom packs the auto flag with the X and Y ratios of XYZoom.
                rtnValue = ctlZoom.CreateValueList(myOriginalProgramKey.ScanConfiguration.Zoom.IsAutoInfo, myOriginalProgramKey.ScanConfiguration.Zoom.XYZoom.X, myOriginalProgramKey.ScanConfiguration.Zoom.XYZoom.Y)
            Case CConst.TypeProgramKey.ctlDividedReading
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsDividedReading)
            Case CConst.TypeProgramKey.ctlNegPosReverse
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsNegPosReverse)
            Case CConst.TypeProgramKey.ctlNoImageAreaErase
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsNoImageAreaErase)
            Case CConst.TypeProgramKey.ctlErase
                rtnValue = ctlErase.CreateValueList(myOriginalProgramKey.ScanConfiguration.OriginalErase.IsFrameErase, If(myOriginalProgramKey.ScanConfiguration.OriginalErase.Top.Equals(""), "", Convert.ToDouble(myOriginalProgramKey.ScanConfiguration.OriginalErase.Top).ToString).ToString, If(myOriginalProgramKey.ScanConfiguration.OriginalErase.Bottom.Equals(""), "", Convert.ToDouble(myOriginalProgramKey.ScanConfiguration.OriginalErase.Bottom).ToString).ToString, If(myOriginalProgramKey.ScanConfiguration.OriginalErase.Left.Equals(""), "", Convert.ToDouble(myOriginalProgramKey.ScanConfiguration.OriginalErase.Left).ToString).ToString, If(myOriginalProgramKey.ScanConfiguration.OriginalErase.Right.Equals(""), "", Convert.ToDouble(myOriginalProgramKey.ScanConfiguration.OriginalErase.Right).ToString).ToString, If(myOriginalProgramKey.ScanConfiguration.OriginalErase.Top.Equals(""), "", Convert.ToDouble(myOriginalProgramKey.ScanConfiguration.OriginalErase.Top).ToString).ToString)
            Case CConst.TypeProgramKey.ctlStamp
                rtnValue = Convert.ToString(myOriginalProgramKey.ScanConfiguration.IsDoneStamp)
            Case CConst.TypeProgramKey.ctlStampComposit
                rtnValue = myOriginalProgramKey.ScanConfiguration.PdfMergeType
                '■OverLay Print■
                '---Date Stamp---
            Case CConst.TypeProgramKey.ctlOverLay_D
                ' Overlay print elements start here. The date stamp, page stamp and stamp image
                ' each have an enable flag, appearance settings and a horizontal and vertical
                ' position adjustment.
                rtnValue = Convert.ToString(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable)
            Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.DateType
            Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.TimeType
            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.Only1stPage
            Case CConst.TypeProgramKey.ctlOverLay_D_Color
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.Color
            Case CConst.TypeProgramKey.ctlOverLay_D_FontSize
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.CharacterPoint
            Case CConst.TypeProgramKey.ctlOverLay_D_FontType
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.CharacterType
            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.Position
            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR
                ' A horizontal adjustment counts as set only when it is enabled and has a
                ' non-empty direction; then the direction text itself is the value. Otherwise the
                ' text "False" is returned. For example, IsEnable True with an empty Direction
                ' still gives "False", so one string carries either a direction or the off state.
                If (myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.IsEnable AndAlso myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction <> "") Then
                    rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction
                Else
                    rtnValue = Convert.ToString(False)
                End If
            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                ' The amount is read independently of the enable flag above, so it can hold a
                ' number while the direction element reports "False". An empty Value stays empty;
                ' otherwise it is parsed as a double in the current culture and printed back, so
                ' "2.50" becomes "2.5".
                If myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value.Equals("") Then
                    rtnValue = ""
                Else
                    rtnValue = Convert.ToDouble(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value).ToString
                End If

            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB
                ' Vertical adjustment follows the same enable-and-direction rule as the horizontal
                ' one, using the Vertical branch.
                If (myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.IsEnable AndAlso myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction <> "") Then
                    rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction
                Else
                    rtnValue = Convert.ToString(False)
                End If
            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                ' Same empty-or-normalised rule as the horizontal amount; Value must be
                ' non-Nothing because Equals is called on it.
                If myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value.Equals("") Then
                    rtnValue = ""
                Else
                    rtnValue = Convert.ToDouble(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value).ToString
                End If
                '---Page Stamp---
            Case CConst.TypeProgramKey.ctlOverLay_P
                ' The page stamp block mirrors the date stamp block, with start page, start
                ' chapter and page kind in place of the date and time formats.
                rtnValue = Convert.ToString(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.IsEnable)
            Case CConst.TypeProgramKey.ctlOverLay_P_StartPage
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.StartPage
            Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.StartChapter
            Case CConst.TypeProgramKey.ctlOverLay_P_PageKind
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Type
            Case CConst.TypeProgramKey.ctlOverLay_P_Color
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Color
            Case CConst.TypeProgramKey.ctlOverLay_P_FontSize
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.CharacterPoint
            Case CConst.TypeProgramKey.ctlOverLay_P_FontType
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.CharacterType
            Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Position
            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR
                ' Same enable-and-direction rule as for the date stamp, applied to the page
                ' stamp's horizontal adjustment; "False" stands for the off state.
                If (myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.IsEnable AndAlso myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction <> "") Then
                    rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction
                Else
                    rtnValue = Convert.ToString(False)
                End If
            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                ' Empty stays empty; any other text is parsed and reprinted as a double in the
                ' current culture.
                If myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value.Equals("") Then
                    rtnValue = ""
                Else
                    rtnValue = Convert.ToDouble(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value).ToString
                End If
            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB
                ' Vertical page stamp adjustment, again returning the direction only when it is
                ' enabled and non-empty.
                If (myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.IsEnable AndAlso myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction <> "") Then
                    rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction
                Else
                    rtnValue = Convert.ToString(False)
                End If
            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                If myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value.Equals("") Then
                    rtnValue = ""
                Else
                    rtnValue = Convert.ToDouble(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value).ToString
                End If

                '-----Stamp Overlay Image-----
            Case CConst.TypeProgramKey.ctlOverLay_S
                ' The stamp image block has no font type element, and its font size is read from
                ' CharacterSize where the date and page stamps use CharacterPoint.
                rtnValue = Convert.ToString(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.IsEnable)
            Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.TypeSelect

            Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser
                ' The user stamp element is represented by the stored DownloadFileID rather than
                ' by a stamp type.
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.DownloadFileID
            Case CConst.TypeProgramKey.ctlOverLay_S_StampType
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Type
            Case CConst.TypeProgramKey.ctlOverLay_S_Color
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Color
            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Only1stPage
            Case CConst.TypeProgramKey.ctlOverLay_S_FontSize
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize
            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos
                rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Position
            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR
                ' The stamp image's position adjustments use the same enable-and-direction and
                ' empty-or-normalised rules as the text stamps above.
                If (myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.IsEnable AndAlso myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction <> "") Then
                    rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction
                Else
                    rtnValue = Convert.ToString(False)
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                If myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value.Equals("") Then
                    rtnValue = ""
                Else
                    rtnValue = Convert.ToDouble(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value).ToString
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB
                If (myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.IsEnable AndAlso myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction <> "") Then
                    rtnValue = myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction
                Else
                    rtnValue = Convert.ToString(False)
                End If
            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                If myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value.Equals("") Then
                    rtnValue = ""
                Else
                    rtnValue = Convert.ToDouble(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value).ToString
                End If
            Case CConst.TypeProgramKey.ctlHeaderFooter
                ' Header and footer pack the enable flag with the selected HeaderFooterID through
                ' the control.
                rtnValue = ctlHeaderFooter.CreateValueList(myOriginalProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable, myOriginalProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.HeaderFooterID)
        End Select

        Return rtnValue

    End Function

    ''' <summary>
    ''' Get display value for element of MFP
    ''' </summary>
    ''' <param name="enmType">Type of element</param>
    ''' <returns>display value of element</returns>
    Public Function GetDisplayValue(ByVal enmType As CConst.TypeProgramKey) As String
        ' Reads only the controls, not myOriginalProgramKey, so the text follows the controls'
        ' current state; pairing its result with GetDefaultData for the same element sets the
        ' control's text against the model's value. Unmatched elements return an empty string.
        Dim rtnValue As String = ""

        ' Controls that render a flag or an automatic state receive their wording as arguments, so
        ' the labels come from myParameterInfo or the resource table, not from the control.
        Select Case enmType
            '■Scan Setting■
            Case CConst.TypeProgramKey.ctlResolution
                rtnValue = ctlResolution.GetText
            Case CConst.TypeProgramKey.ctlFaxResolution
                rtnValue = ctlFaxResolution.GetText
            Case CConst.TypeProgramKey.ctlFileFormat
                rtnValue = ctlFileFormat.GetText
            Case CConst.TypeProgramKey.ctlSearchablepdf
                rtnValue = ctlSearchablepdf.GetText
            Case CConst.TypeProgramKey.ctlPdf_A
                rtnValue = ctlPdf_A.GetText
            Case CConst.TypeProgramKey.ctlLinearizedPdf
                ' Linearized PDF is labelled with the setting and no-setting messages rather than
                ' on and off.
                rtnValue = ctlLinearizedPdf.GetText(myParameterInfo.MsgFuncSetting, myParameterInfo.MsgFuncNoSetting)
            Case CConst.TypeProgramKey.ctlSignatureSetting
                rtnValue = ctlSignatureSetting.GetText
            Case CConst.TypeProgramKey.ctlOfficeOpenXml
                rtnValue = ctlOfficeOpenXml.GetText
            Case CConst.TypeProgramKey.ctlDuplexMode
                rtnValue = ctlDuplexMode.GetText
            Case CConst.TypeProgramKey.ctlOriginalImage
                rtnValue = ctlOriginalImage.GetText
            Case CConst.TypeProgramKey.ctlAutoColor
                ' Auto colour, bind direction and zoom each receive only the AUTO label.
                rtnValue = ctlAutoColor.GetText(myParameterInfo.MsgFuncAUTO)
            Case CConst.TypeProgramKey.ctlDensity
                rtnValue = ctlDensity.GetText
            Case CConst.TypeProgramKey.ctlBackDensity
                ' Background density gets the AUTO label plus two resource strings looked up by
                ' key, one for each ground adjustment mode. GetResource is called again on every
                ' call of this method, with empty strings for its two further arguments.
                rtnValue = ctlBackDensity.GetText(myParameterInfo.MsgFuncAUTO, CResource.GetResource("GroundAdjustmentMode_BackgroundRemoval", "", ""), CResource.GetResource("GroundAdjustmentMode_ColorGroundRemoval", "", ""))
            Case CConst.TypeProgramKey.ctlBrightness
                rtnValue = ctlBrightness.GetText
            Case CConst.TypeProgramKey.ctlDespeckleOriginMode
                ' The on/off pair differs by element: despeckle and thin paper use OnMessage and
                ' OffMessage, white paper removal uses ManageOnMessage and ManageOffMessage, and
                ' the other flags use MsgFuncON and MsgFuncOFF. Pick the pair that matches the
                ' element when adding one.
                rtnValue = ctlDespeckleOriginMode.GetText(myParameterInfo.OnMessage, myParameterInfo.OffMessage)
            Case CConst.TypeProgramKey.ctlSize
                rtnValue = ctlSize.GetText
            Case CConst.TypeProgramKey.ctlOrientation
                rtnValue = ctlOrientation.GetText
            Case CConst.TypeProgramKey.ctlFillImage
                ' ctlFillImage has a Case only in this method, so it has display text while
                ' GetDefaultData returns an empty string for it.
                rtnValue = ctlFillImage.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlBindDirection
                rtnValue = ctlBindDirection.GetText(myParameterInfo.MsgFuncAUTO)
            Case CConst.TypeProgramKey.ctlSpecial
                ' The special original mode passes the resource text keyed "AuthModeSimple_None"
                ' as its only label.
                rtnValue = ctlSpecial.GetText(CResource.GetResource("AuthModeSimple_None", "", ""))
            Case CConst.TypeProgramKey.ctlThick
                rtnValue = ctlThick.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlBookCopy
                ' Book copy passes MsgFuncNoSetting for both label arguments, so both receive the
                ' same text.
                rtnValue = ctlBookCopy.GetText(myParameterInfo.MsgFuncNoSetting, myParameterInfo.MsgFuncNoSetting)
            Case CConst.TypeProgramKey.ctlWhitePaperRemoval
                rtnValue = ctlWhitePaperRemoval.GetText(myParameterInfo.ManageOnMessage, myParameterInfo.ManageOffMessage)
            Case CConst.TypeProgramKey.ctlThinPaperOriginMode
                rtnValue = ctlThinPaperOriginMode.GetText(myParameterInfo.OnMessage, myParameterInfo.OffMessage)
            Case CConst.TypeProgramKey.ctlPageCopy
                ' Page copy takes a single no-setting label, one fewer than book copy, although
                ' both controls are filled from the same BookCopy fields.
                rtnValue = ctlPageCopy.GetText(myParameterInfo.MsgFuncNoSetting)
            Case CConst.TypeProgramKey.ctlZoom
                rtnValue = ctlZoom.GetText(myParameterInfo.MsgFuncAUTO)
            Case CConst.TypeProgramKey.ctlDividedReading
                rtnValue = ctlDividedReading.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlNegPosReverse
                rtnValue = ctlNegPosReverse.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlNoImageAreaErase
                rtnValue = ctlNoImageAreaErase.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlErase
                ' Erase, like book copy, passes MsgFuncNoSetting for both of its label arguments.
                rtnValue = ctlErase.GetText(myParameterInfo.MsgFuncNoSetting, myParameterInfo.MsgFuncNoSetting)
            Case CConst.TypeProgramKey.ctlStamp
                rtnValue = ctlStamp.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlStampComposit
                rtnValue = ctlStampComposit.GetText
                '■OverLay Print■
                '---Date Stamp---
            Case CConst.TypeProgramKey.ctlOverLay_D
                ' Each overlay block's enable control takes the ON and OFF labels; its detail
                ' controls return their text with no extra labels.
                rtnValue = ctlOverLay_D.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat
                rtnValue = ctlOverLay_D_DateFormat.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat
                rtnValue = ctlOverLay_D_TimeFormat.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage
                rtnValue = ctlOverLay_D_PrintPage.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_Color
                rtnValue = ctlOverLay_D_Color.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_FontSize
                rtnValue = ctlOverLay_D_FontSize.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_FontType
                rtnValue = ctlOverLay_D_FontType.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos
                rtnValue = ctlOverLay_D_PrintPos.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR
                ' The direction control shows its own text; its counterpart in GetDefaultData is
                ' either a direction or "False".
                rtnValue = ctlOverLay_D_SetAdjustLR.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                rtnValue = ctlOverLay_D_AmountAdjustLR.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB
                rtnValue = ctlOverLay_D_SetAdjustTB.GetText
            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                rtnValue = ctlOverLay_D_AmountAdjustTB.GetText

                '---Page Stamp---
            Case CConst.TypeProgramKey.ctlOverLay_P
                ' Page stamp enable control, labelled with the same ON and OFF messages as the
                ' date stamp.
                rtnValue = ctlOverLay_P.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlOverLay_P_StartPage
                rtnValue = ctlOverLay_P_StartPage.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter
                rtnValue = ctlOverLay_P_StartChapter.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_PageKind
                rtnValue = ctlOverLay_P_PageKind.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_Color
                rtnValue = ctlOverLay_P_Color.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_FontSize
                rtnValue = ctlOverLay_P_FontSize.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_FontType
                rtnValue = ctlOverLay_P_FontType.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos
                rtnValue = ctlOverLay_P_PrintPos.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR
                rtnValue = ctlOverLay_P_SetAdjustLR.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                rtnValue = ctlOverLay_P_AmountAdjustLR.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB
                rtnValue = ctlOverLay_P_SetAdjustTB.GetText
            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                rtnValue = ctlOverLay_P_AmountAdjustTB.GetText

                '-----Stamp Overlay Image-----
            Case CConst.TypeProgramKey.ctlOverLay_S
                ' Stamp image enable control, labelled with the same ON and OFF messages as the
                ' other overlay blocks.
                rtnValue = ctlOverLay_S.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)
            Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect
                rtnValue = ctlOverLay_S_TypeSelect.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser
                rtnValue = ctlOverLay_S_StampTypeUser.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_StampType
                rtnValue = ctlOverLay_S_StampType.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_Color
                rtnValue = ctlOverLay_S_Color.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage
                rtnValue = ctlOverLay_S_PrintPage.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_FontSize
                rtnValue = ctlOverLay_S_FontSize.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos
                rtnValue = ctlOverLay_S_PrintPos.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR
                rtnValue = ctlOverLay_S_SetAdjustLR.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                rtnValue = ctlOverLay_S_AmountAdjustLR.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB
                rtnValue = ctlOverLay_S_SetAdjustTB.GetText
            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                rtnValue = ctlOverLay_S_AmountAdjustTB.GetText

            Case CConst.TypeProgramKey.ctlHeaderFooter
                ' Header and footer receive only the OFF label.
                rtnValue = ctlHeaderFooter.GetText(myParameterInfo.MsgFuncOFF)
        End Select

        Return rtnValue
    End Function

#End Region

End Class
End Namespace
