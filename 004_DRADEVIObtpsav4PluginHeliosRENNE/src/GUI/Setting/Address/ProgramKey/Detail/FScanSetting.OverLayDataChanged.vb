Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Address.ProgramKey.Detail

Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

#Region "[PSP-4-48-00]Add More on SearchItemSendMode"
#End Region

#Region "[PSP-4.37.00]Add More on SendMode"

#End Region

#Region "Add PSA-3.67.00"
#End Region
    '-------------------------------------------------------------------------------------------------------------
    '2014/08/28 S-RSV-069 add
    '-------------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------
    '2014/08/28 S-RSV-069 add
    '-------------------------------------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------------------------------------
    '2018/06/1 PSI-4-40-00 10664 add


#Region "[PSP-4-48-00] Add More on SearchItemSendMode"
    ''' <summary>
    ''' Every handler below passes the control's Tag as the list row index together with its own
    ''' TypeProgramKey. A copied handler must name its own key, or the change is recorded against
    ''' another item. Tag must convert to Integer, and a Tag of Nothing gives CInt 0, which is the
    ''' first row.
    ''' </summary>
    Private Sub ctlOverLay_D_DateFormat_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_DateFormat)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_D_TimeFormat_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_TimeFormat)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_D_PrintPage_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_PrintPage)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_D_Color_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_Color)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    'Add font size control
    Private Sub ctlOverLay_D_FontSize_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_FontSize)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    'Add font type control
    Private Sub ctlOverLay_D_FontType_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_FontType)
    End Sub
    Private Sub ctlOverLay_D_PrintPos_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_PrintPos)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_D_SetAdjustLR_DataChanged(sender As Object, e As EventArgs)
        ' The amount range is enabled for any value other than the text "False", which is what
        ' Convert.ToString(False) returns, so an empty value also enables it. This runs before the
        ' change is recorded, so the range state is already updated at that point.
        SetControlEnable4AmountAdjust(ctlOverLay_D_SetAdjustLR.GetValue <> Convert.ToString(False), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    ''' <summary>
    ''' Unlike the other handlers this takes only sender, and it reads nothing but the Tag.
    ''' </summary>
    Private Sub ctlOverLay_D_AmountAdjustLR_DataChanged(sender As Object)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_D_SetAdjustTB_DataChanged(sender As Object, e As EventArgs)
        ' Same rule as the LR case: only the value "False" disables the TB amount range.
        SetControlEnable4AmountAdjust(ctlOverLay_D_SetAdjustTB.GetValue <> Convert.ToString(False), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_D_AmountAdjustTB_DataChanged(sender As Object)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
#End Region

#Region "[PSP-4.37.00]Add More on SendMode"

    Private Sub ctlOverLay_P_DataChanged(sender As Object, e As EventArgs)
        ' The page detail controls follow the checkbox state before the change is recorded, so
        ' unchecking disables them at once.
        SetControlEnablePrintOverLay_Page(Me.ctlOverLay_P.chkData_Acs.Checked)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P)
        'PSI Add 2013.4.10 for AccessCount
    End Sub


    Private Sub ctlOverLay_P_StartPage_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_StartPage)
        'PSI Add 2013.4.10 for AccessCount
    End Sub

    Private Sub ctlOverLay_P_StartChapter_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_StartChapter)
        'PSI Add 2013.4.10 for AccessCount
    End Sub


    Private Sub ctlOverLay_P_PageKind_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_PageKind)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_P_Color_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_Color)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    'Add font size control
    Private Sub ctlOverLay_P_FontSize_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_FontSize)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    'Add font type control
    Private Sub ctlOverLay_P_FontType_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_FontType)
    End Sub
    Private Sub ctlOverLay_P_PrintPos_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_PrintPos)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_P_SetAdjustLR_DataChanged(sender As Object, e As EventArgs)
        ' Only the value "False" disables the page LR amount range.
        SetControlEnable4AmountAdjust(ctlOverLay_P_SetAdjustLR.GetValue <> Convert.ToString(False), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_P_AmountAdjustLR_DataChanged(sender As Object)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_P_SetAdjustTB_DataChanged(sender As Object, e As EventArgs)
        ' Only the value "False" disables the page TB amount range.
        SetControlEnable4AmountAdjust(ctlOverLay_P_SetAdjustTB.GetValue <> Convert.ToString(False), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_P_AmountAdjustTB_DataChanged(sender As Object)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
    End Sub

    Private Sub ctlOverLay_S_DataChanged(sender As Object, e As EventArgs)
        ' The stamp detail controls follow the checkbox state before the change is recorded.
        SetControlEnablePrintOverLay_Stamp(Me.ctlOverLay_S.chkData_Acs.Checked)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S)
        'PSI Add 2013.4.10 for AccessCount

    End Sub
    Private Sub ctlOverLay_S_TypeSelect_DataChanged(sender As Object, e As EventArgs)
        'not disable type user when disable print overlay in 1step 2step scan
        SetControlEnablePrintOverLay_Stamp(Me.ctlOverLay_S.chkData_Acs.Checked)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_TypeSelect)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_S_StampTypeUser_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser)
        'PSI Add 2013.4.10 for AccessCount

    End Sub
    Private Sub ctlHeaderFooter_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlHeaderFooter)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_S_StampType_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_StampType)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_S_Color_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_Color)
        'PSI Add 2013.4.10 for AccessCount
    End Sub

    Private Sub ctlOverLay_S_PrintPage_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_PrintPage)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    'Add font size control
    Private Sub ctlOverLay_S_FontSize_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_FontSize)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_S_PrintPos_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_PrintPos)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_S_SetAdjustLR_DataChanged(sender As Object, e As EventArgs)
        ' Only the value "False" disables the stamp LR amount range.
        SetControlEnable4AmountAdjust(ctlOverLay_S_SetAdjustLR.GetValue <> Convert.ToString(False), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_S_AmountAdjustLR_DataChanged(sender As Object)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_S_SetAdjustTB_DataChanged(sender As Object, e As EventArgs)
        ' Only the value "False" disables the stamp TB amount range.
        SetControlEnable4AmountAdjust(ctlOverLay_S_SetAdjustTB.GetValue <> Convert.ToString(False), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    Private Sub ctlOverLay_S_AmountAdjustTB_DataChanged(sender As Object)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB)
        'PSI Add 2013.4.10 for AccessCount
    End Sub
    '-------------------------------------------------------------------------------------------------------------
    '2018/06/1 PSI-4-40-00 10664 add
    Private Sub ctlPdf_A_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlPdf_A)
        'PSI Add 2013.4.10 for AccessCount
    End Sub

#End Region

    Private Sub ctlLinearizedPdf_DataChanged(sender As Object, e As EventArgs)
        'PSI Add 2013.4.10 for AccessCount
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlLinearizedPdf)
        'PSI Add 2013.4.10 for AccessCount
    End Sub

    Private Sub ctlSignatureSetting_DataChanged(sender As Object, e As EventArgs)
        ' Sender must be a Control. Any other sender makes the cast throw InvalidCastException.
        DataChengedProcess(CInt(CType(sender, Control).Tag), CConst.TypeProgramKey.ctlSignatureSetting)
    End Sub

    Private Sub FSendDetailModeSetting_Load(sender As Object, e As EventArgs)
        ' The controls are filled from the settings object once, when the form loads.
        ObjectToGUI()
    End Sub

    Private Sub FScanSetting_KeyDown(sender As Object, e As KeyEventArgs)
        ' Alt+F4 is routed through the cancel button, so closing by keyboard takes the same path
        ' as pressing Cancel.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' PerformClick raises Click only when the button can be selected, that is visible and
            ' enabled. Otherwise nothing happens here.
            btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Adds one validation error to the list row given by strListIndex. That index arrives as text
    ''' and must convert to Integer, or CInt throws before the row is touched.
    ''' </summary>
    Private Sub SetErrorMessage(ByVal strListIndex As String, ByVal objErrorListItem As Define.ErrorListItem)
        Dim strErrorFormatPatternValue As String = objErrorListItem.ErrorFormatPatternValue
        ' The error status and format pattern are turned into a resource key, which GetResource
        ' then resolves to display text.
        Dim strErrorMessage As String = CValidateError.ToResource(objErrorListItem.ErrorStatus, strErrorFormatPatternValue)
        objErrorListItem.ErrorFormatPatternValue = strErrorFormatPatternValue

        ' The first error for a row replaces the empty cell, and later ones are appended after ",
        ' ". Errors A then B on the same row give "A, B". No error is ever removed here, so the
        ' cell must be cleared elsewhere before validating again.
        If lstSetting.Items.Item(CInt(strListIndex)).SubItems.Item(COLUMN_RESULT).Text = "" Then
            lstSetting.Items.Item(CInt(strListIndex)).SubItems.Item(COLUMN_RESULT).Text = GetResource(strErrorMessage)
        Else
            lstSetting.Items.Item(CInt(strListIndex)).SubItems.Item(COLUMN_RESULT).Text &= ", " & GetResource(strErrorMessage)
        End If

        ' The status column is overwritten with the error mark, which replaces any changed mark
        ' that row had.
        lstSetting.Items.Item(CInt(strListIndex)).SubItems.Item(COLUMN_STATUS).Text = GetResource("EditMode_Error")
    End Sub
End Class
End Namespace
