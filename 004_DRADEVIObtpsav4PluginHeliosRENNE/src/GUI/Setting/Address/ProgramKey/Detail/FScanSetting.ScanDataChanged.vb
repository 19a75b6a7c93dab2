' Routes change notifications from the scan-setting user controls of this form into a shared
' commit path. AddHandlerProcess subscribes one handler per control. Nearly every handler passes
' the sender's Tag, as an Int32, together with its TypeProgramKey member to DataChengedProcess.
' The resolution and file-format handlers also keep those two combo boxes consistent, each
' rebuilding the other's item list after a change. Two counters, myFlagResoulution and
' myFlagFileFormat, are shared by those handlers so that a list rebuilt by one does not trigger a
' rebuild back in the other. The file-format and searchable-PDF handlers also refresh which
' dependent PDF and Office controls are enabled.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.CConst
Imports Microsoft.VisualBasic

Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Subscribes each settings control's DataChanged event to its handler. AddHandler adds a new
    ''' subscription on every call, so this must run once per form instance. Running it twice would
    ''' make every handler, and with it DataChengedProcess, run twice for a single change.
    ''' </summary>
    Private Sub AddHandlerProcess()

        AddHandler ctlResolution.DataChanged, AddressOf ctlResolution_DataChanged
        AddHandler ctlFaxResolution.DataChanged, AddressOf ctlFaxResolution_DataChanged
        AddHandler ctlFileFormat.DataChanged, AddressOf ctlFileFormat_DataChanged
        AddHandler ctlSearchablepdf.DataChanged, AddressOf ctlSearchablepdf_DataChanged
        AddHandler ctlPdf_A.DataChanged, AddressOf ctlPdf_A_DataChanged
        AddHandler ctlLinearizedPdf.DataChanged, AddressOf ctlLinearizedPdf_DataChanged
        AddHandler ctlSignatureSetting.DataChanged, AddressOf ctlSignatureSetting_DataChanged
        AddHandler ctlOfficeOpenXml.DataChanged, AddressOf ctlOfficeOpenXml_DataChanged
        AddHandler ctlDuplexMode.DataChanged, AddressOf ctlDuplexMode_DataChanged
        AddHandler ctlOriginalImage.DataChanged, AddressOf ctlOriginalImage_DataChanged
        AddHandler ctlAutoColor.DataChanged, AddressOf ctlAutoColor_DataChanged
        AddHandler ctlDensity.DataChanged, AddressOf ctlDensity_DataChanged
        AddHandler ctlBackDensity.DataChanged, AddressOf ctlBackDensity_DataChanged
        AddHandler ctlBrightness.DataChanged, AddressOf ctlBrightness_DataChanged
        AddHandler ctlDespeckleOriginMode.DataChanged, AddressOf ctlDespeckleOriginMode_DataChanged
        AddHandler ctlSize.DataChanged, AddressOf ctlSize_DataChanged
        AddHandler ctlOrientation.DataChanged, AddressOf ctlOrientation_DataChanged
        AddHandler ctlFillImage.DataChanged, AddressOf ctlFillImage_DataChanged
        AddHandler ctlBindDirection.DataChanged, AddressOf ctlBindDirection_DataChanged
        AddHandler ctlSpecial.DataChanged, AddressOf ctlSpecial_DataChanged
        AddHandler ctlThick.DataChanged, AddressOf ctlThick_DataChanged
        AddHandler ctlBookCopy.DataChanged, AddressOf ctlBookCopy_DataChanged
        AddHandler ctlWhitePaperRemoval.DataChanged, AddressOf ctlWhitePaperRemoval_DataChanged
        AddHandler ctlThinPaperOriginMode.DataChanged, AddressOf ctlThinPaperOriginMode_DataChanged
        AddHandler ctlPageCopy.DataChanged, AddressOf ctlPageCopy_DataChanged
        AddHandler ctlZoom.DataChanged, AddressOf ctlZoom_DataChanged
        AddHandler ctlDividedReading.DataChanged, AddressOf ctlDividedReading_DataChanged
        AddHandler ctlNegPosReverse.DataChanged, AddressOf ctlNegPosReverse_DataChanged
        AddHandler ctlNoImageAreaErase.DataChanged, AddressOf ctlNoImageAreaErase_DataChanged
        AddHandler ctlErase.DataChanged, AddressOf ctlErase_DataChanged
        AddHandler ctlStamp.DataChanged, AddressOf ctlStamp_DataChanged
        AddHandler ctlStampComposit.DataChanged, AddressOf ctlStampComposit_DataChanged
        ' The date overlay parent's handler shown below also toggles the enabled state of its
        ' detail controls before committing.
        AddHandler ctlOverLay_D.DataChanged, AddressOf ctlOverLay_D_DataChanged
        AddHandler ctlOverLay_D_DateFormat.DataChanged, AddressOf ctlOverLay_D_DateFormat_DataChanged
        AddHandler ctlOverLay_D_TimeFormat.DataChanged, AddressOf ctlOverLay_D_TimeFormat_DataChanged
        AddHandler ctlOverLay_D_PrintPage.DataChanged, AddressOf ctlOverLay_D_PrintPage_DataChanged
        AddHandler ctlOverLay_D_Color.DataChanged, AddressOf ctlOverLay_D_Color_DataChanged
        AddHandler ctlOverLay_D_FontSize.DataChanged, AddressOf ctlOverLay_D_FontSize_DataChanged
        AddHandler ctlOverLay_D_FontType.DataChanged, AddressOf ctlOverLay_D_FontType_DataChanged
        AddHandler ctlOverLay_D_PrintPos.DataChanged, AddressOf ctlOverLay_D_PrintPos_DataChanged
        AddHandler ctlOverLay_D_SetAdjustLR.DataChanged, AddressOf ctlOverLay_D_SetAdjustLR_DataChanged
        AddHandler ctlOverLay_D_AmountAdjustLR.DataChanged, AddressOf ctlOverLay_D_AmountAdjustLR_DataChanged
        AddHandler ctlOverLay_D_SetAdjustTB.DataChanged, AddressOf ctlOverLay_D_SetAdjustTB_DataChanged
        AddHandler ctlOverLay_D_AmountAdjustTB.DataChanged, AddressOf ctlOverLay_D_AmountAdjustTB_DataChanged
        AddHandler ctlOverLay_P.DataChanged, AddressOf ctlOverLay_P_DataChanged
        AddHandler ctlOverLay_P_StartPage.DataChanged, AddressOf ctlOverLay_P_StartPage_DataChanged
        AddHandler ctlOverLay_P_StartChapter.DataChanged, AddressOf ctlOverLay_P_StartChapter_DataChanged
        AddHandler ctlOverLay_P_PageKind.DataChanged, AddressOf ctlOverLay_P_PageKind_DataChanged
        AddHandler ctlOverLay_P_Color.DataChanged, AddressOf ctlOverLay_P_Color_DataChanged
        AddHandler ctlOverLay_P_FontSize.DataChanged, AddressOf ctlOverLay_P_FontSize_DataChanged
        AddHandler ctlOverLay_P_FontType.DataChanged, AddressOf ctlOverLay_P_FontType_DataChanged
        AddHandler ctlOverLay_P_PrintPos.DataChanged, AddressOf ctlOverLay_P_PrintPos_DataChanged
        AddHandler ctlOverLay_P_SetAdjustLR.DataChanged, AddressOf ctlOverLay_P_SetAdjustLR_DataChanged
        AddHandler ctlOverLay_P_AmountAdjustLR.DataChanged, AddressOf ctlOverLay_P_AmountAdjustLR_DataChanged
        AddHandler ctlOverLay_P_SetAdjustTB.DataChanged, AddressOf ctlOverLay_P_SetAdjustTB_DataChanged
        AddHandler ctlOverLay_P_AmountAdjustTB.DataChanged, AddressOf ctlOverLay_P_AmountAdjustTB_DataChanged
        AddHandler ctlOverLay_S.DataChanged, AddressOf ctlOverLay_S_DataChanged
        AddHandler ctlOverLay_S_TypeSelect.DataChanged, AddressOf ctlOverLay_S_TypeSelect_DataChanged
        AddHandler ctlOverLay_S_StampTypeUser.DataChanged, AddressOf ctlOverLay_S_StampTypeUser_DataChanged
        AddHandler ctlHeaderFooter.DataChanged, AddressOf ctlHeaderFooter_DataChanged
        AddHandler ctlOverLay_S_StampType.DataChanged, AddressOf ctlOverLay_S_StampType_DataChanged
        AddHandler ctlOverLay_S_Color.DataChanged, AddressOf ctlOverLay_S_Color_DataChanged
        AddHandler ctlOverLay_S_PrintPage.DataChanged, AddressOf ctlOverLay_S_PrintPage_DataChanged
        AddHandler ctlOverLay_S_FontSize.DataChanged, AddressOf ctlOverLay_S_FontSize_DataChanged
        AddHandler ctlOverLay_S_PrintPos.DataChanged, AddressOf ctlOverLay_S_PrintPos_DataChanged
        AddHandler ctlOverLay_S_SetAdjustLR.DataChanged, AddressOf ctlOverLay_S_SetAdjustLR_DataChanged
        AddHandler ctlOverLay_S_AmountAdjustLR.DataChanged, AddressOf ctlOverLay_S_AmountAdjustLR_DataChanged
        AddHandler ctlOverLay_S_SetAdjustTB.DataChanged, AddressOf ctlOverLay_S_SetAdjustTB_DataChanged
        AddHandler ctlOverLay_S_AmountAdjustTB.DataChanged, AddressOf ctlOverLay_S_AmountAdjustTB_DataChanged

    End Sub

#Region "DataChanged"

#Region "Scan"

    ''' <summary>
    ''' Handles a resolution change. After committing the change, on devices whose MfpEquipModel is
    ''' "Solution" it rebuilds the file-format list to fit the new resolution. When
    ''' myFlagResoulution is non-zero, the change was made by ctlFileFormat_DataChanged, so the
    ''' rebuild is skipped and the counter is cleared instead.
    ''' </summary>
    Private Sub ctlResolution_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Convert.ToInt32 yields 0 when the control's Tag is Nothing and throws when the Tag holds
        ' non-numeric text. Every handled control therefore needs a numeric or empty Tag.
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlResolution)
        Dim strResolution As String = ""
        Dim strFileFormat As String = ""
        ' The file-format cross-check runs only for this model; on other models only the commit
        ' above happens.
        If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.MfpEquipModel.Equals("Solution") Then
            If myFlagResoulution = 0 Then
                strResolution = Convert.ToString(ctlResolution.cmbData.SelectedValue)
                strFileFormat = Convert.ToString(ctlFileFormat.cmbData.SelectedValue)
                ' Raising myFlagFileFormat before replacing the DataSource matters if the
                ' rebinding raises DataChanged: ctlFileFormat_DataChanged then skips its own
                ' resolution rebuild and just resets the counter. Without it the two handlers
                ' would keep rebuilding each other's lists.
                myFlagFileFormat = 1 + myFlagFileFormat
                ' For 400x400 and 600x600 dpi, the list comes from
                ' GetFileFormatMoselItemList_NoCompactPdf and the format is forced to "Pdf". For
                ' example, switching to Dpi600x600 with any format selected ends with "Pdf" being
                ' selected.
                If strResolution.Equals("Dpi400x400") Or strResolution.Equals("Dpi600x600") Then
                    ctlFileFormat.cmbData.DataSource =
                        CProgramKey.GetFileFormatMoselItemList_NoCompactPdf(myEditProgramKey,
                                                                            myDeviceInfo.DeviceDataB02.DeviceAdminSetting _
                                                                               .DeviceDetailInfo.ExtensionFunction.
                                                                               IsCompactXps,
                                                                            myDeviceInfo.AdminDeviceInfo.
                                                                                EnableFunctionInfo2.FunctionBitStatus.
                                                                                IsHighiyEfficient,
                                                                            myDeviceInfo)
                    strFileFormat = "Pdf"
                Else
                    ' Other resolutions get the list from GetFileFormatMoselItemList, and the
                    ' format read before the rebind is selected again.
                    ctlFileFormat.cmbData.DataSource =
                        CProgramKey.GetFileFormatMoselItemList(myEditProgramKey,
                                                               myDeviceInfo.DeviceDataB02.DeviceAdminSetting.
                                                                   DeviceDetailInfo.ExtensionFunction.IsCompactXps,
                                                               myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.
                                                                   FunctionBitStatus.IsHighiyEfficient, myDeviceInfo)
                End If
                ' Raised again because the rebinding may already have reset the counter to 0 in
                ' ctlFileFormat_DataChanged, and the SelectedValue assignment below can raise
                ' DataChanged once more.
                myFlagFileFormat = 1 + myFlagFileFormat
                ctlFileFormat.cmbData.SelectedValue = strFileFormat
                ' Cleared explicitly in case neither assignment raised DataChanged, so the next
                ' user change to the file format is processed normally.
                myFlagFileFormat = 0
            Else
                ' Reached when this change came from the resolution rebuild in
                ' ctlFileFormat_DataChanged. Clearing the counter lets the next user change
                ' through.
                myFlagResoulution = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Like most handlers below, this only commits the change. DataChengedProcess receives the
    ''' control's Tag as an index and the TypeProgramKey member that identifies the control.
    ''' </summary>
    Private Sub ctlFaxResolution_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlFaxResolution)
    End Sub

    ''' <summary>
    ''' Handles a file-format change in four steps: it sets PDF encryption availability, commits the
    ''' value, and refreshes the dependent PDF and Office Open XML controls. Then it rebuilds the
    ''' resolution list for the new format, unless myFlagFileFormat marks the change as coming from
    ''' ctlResolution_DataChanged. Unlike the resolution handler, this rebuild is not limited to the
    ''' "Solution" model.
    ''' </summary>
    Private Sub ctlFileFormat_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim strFileFormat As String = ""
        Dim strPdfConfig As String = ""
        Dim strSearchablepdf As String = ""
        Dim strResolution As String = ""
        ' GetData supplies the format for the encryption decision below. The resolution check
        ' later re-reads the format from the combo box instead.
        ctlFileFormat.GetData(strFileFormat, strPdfConfig, strSearchablepdf)

        '暗号化設定
        If strFileFormat = "Pdf" OrElse _
           strFileFormat = "CompactPdf" Then
            '暗号化設定をenable【全部有効】
            SetControlEnablePdfEncrypt(True)
        Else
            '暗号化設定をdisable【全部無効】
            SetControlEnablePdfEncrypt(False)
        End If

        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlFileFormat)

        ' Default PDF Settings
        Call SetControlEnablectlSearchablepdf_Searchablepdf()
        Call SetControlEnablectlSearchablepdf_OutlinePdf()

        ' PDF/A
        Call SetControlEnablectl_Pdf_A()

        ' Linearized PDF
        Call SetControlEnablectl_LinearizedPdf()

        '書式変更対応）
        Call SetControlEnablectl_OfficeOpenXml()

        '解像度チェック

        If myFlagFileFormat = 0 Then

            ' Both values are re-read from the combo boxes so the check works on the current
            ' selections.
            strResolution = Convert.ToString(ctlResolution.cmbData.SelectedValue)
            strFileFormat = Convert.ToString(ctlFileFormat.cmbData.SelectedValue)

            ' CompactPdf and OfficeOpenXml are not kept at 400x400 or 600x600. For example,
            ' Dpi600x600 with OfficeOpenXml becomes Dpi200x200, while Dpi600x600 with Pdf stays
            ' unchanged.
            If (strResolution.Equals("Dpi400x400") Or strResolution.Equals("Dpi600x600")) And _
                        strFileFormat.Equals("CompactPdf") Then
                strResolution = "Dpi200x200"
            ElseIf (strResolution.Equals("Dpi400x400") Or strResolution.Equals("Dpi600x600")) And _
                        strFileFormat.Equals("OfficeOpenXml") Then
                strResolution = "Dpi200x200"
            End If

            ' Raising myFlagResoulution before rebinding matters if the rebinding raises
            ' DataChanged: ctlResolution_DataChanged then clears the counter instead of rebuilding
            ' the file-format list again.
            myFlagResoulution = 1 + myFlagResoulution
            ctlResolution.cmbData.DataSource = CProgramKey.GetResolutionMoselItemList(myEditProgramKey, myDeviceInfo, strFileFormat)
            ' Raised again because a DataChanged from the rebinding may already have cleared the
            ' counter, and the SelectedValue assignment can raise another.
            myFlagResoulution = 1 + myFlagResoulution
            ctlResolution.cmbData.SelectedValue = strResolution
            ' Cleared in case no event fired, so later user changes to the resolution are handled.
            myFlagResoulution = 0

        Else
            ' This change was caused by ctlResolution_DataChanged setting the list or selection.
            ' Clearing the counter skips the resolution rebuild once and re-arms it for the next
            ' user change.
            myFlagFileFormat = 0
        End If
    End Sub

    ''' <summary>
    ''' Commits the searchable-PDF option, then refreshes the searchable and outline PDF controls
    ''' that depend on it. The same two refreshes also run after a file-format change.
    ''' </summary>
    Private Sub ctlSearchablepdf_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlSearchablepdf)

        Call SetControlEnablectlSearchablepdf_Searchablepdf()
        Call SetControlEnablectlSearchablepdf_OutlinePdf()
    End Sub

    Private Sub ctlOfficeOpenXml_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlOfficeOpenXml)
    End Sub

    Private Sub ctlDuplexMode_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlDuplexMode)
    End Sub

    Private Sub ctlOriginalImage_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlOriginalImage)
    End Sub

    Private Sub ctlAutoColor_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlAutoColor)
    End Sub

    Private Sub ctlDensity_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlDensity)
    End Sub

    Private Sub ctlBackDensity_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlBackDensity)
    End Sub

    Private Sub ctlBrightness_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlBrightness)
    End Sub

    Private Sub ctlDespeckleOriginMode_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlDespeckleOriginMode)
    End Sub

    ''' <summary>
    ''' Takes only the sender, unlike most handlers, so this control's DataChanged event must carry
    ''' that single argument for the AddHandler binding to compile. ctlBookCopy and ctlErase follow
    ''' the same single-argument form.
    ''' </summary>
    Private Sub ctlSize_DataChanged(ByVal sender As Object)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlSize)
    End Sub

    Private Sub ctlOrientation_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlOrientation)
    End Sub

    Private Sub ctlFillImage_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlFillImage)
    End Sub

    Private Sub ctlBindDirection_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlBindDirection)
    End Sub

    Private Sub ctlSpecial_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlSpecial)
    End Sub

    Private Sub ctlThick_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlThick)
    End Sub

    ''' <summary>
    ''' Single-argument handler, matching the form of ctlSize_DataChanged.
    ''' </summary>
    Private Sub ctlBookCopy_DataChanged(ByVal sender As Object)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlBookCopy)
    End Sub

    Private Sub ctlWhitePaperRemoval_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlWhitePaperRemoval)
    End Sub

    Private Sub ctlThinPaperOriginMode_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlThinPaperOriginMode)
    End Sub

    Private Sub ctlPageCopy_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlPageCopy)
    End Sub

    Private Sub ctlZoom_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlZoom)
    End Sub

    Private Sub ctlDividedReading_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlDividedReading)
    End Sub

    Private Sub ctlNegPosReverse_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlNegPosReverse)
    End Sub

    Private Sub ctlNoImageAreaErase_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlNoImageAreaErase)
    End Sub

    Private Sub ctlErase_DataChanged(ByVal sender As Object)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlErase)
    End Sub

    Private Sub ctlStamp_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlStamp)
    End Sub

    Private Sub ctlStampComposit_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlStampComposit)
    End Sub

    ''' <summary>
    ''' Enables or disables the date overlay's detail controls from its on/off checkbox before
    ''' committing. The detail controls therefore already reflect the new state when
    ''' DataChengedProcess runs.
    ''' </summary>
    Private Sub ctlOverLay_D_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetControlEnablePrintOverLay_Date(ctlOverLay_D.chkData_Acs.Checked)
        Call DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeProgramKey.ctlOverLay_D)
    End Sub
#End Region 'Scan
#End Region 'DataChanged

End Class
End Namespace
