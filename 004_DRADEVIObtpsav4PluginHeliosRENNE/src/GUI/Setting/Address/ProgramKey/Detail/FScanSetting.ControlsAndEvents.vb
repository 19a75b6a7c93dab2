' Partial form for editing a program key's scan settings, as a list of setting rows with one
' detail panel per setting type. Each list row's Tag holds a CConst.TypeProgramKey value, which
' picks the panel that lstSetting_SelectedIndexChanged shows once AllOff has hidden all the
' others. GetControl gives callers the same enum-to-panel mapping. On OK, btnOK_Click copies the
' panels into myEditProgramKey and runs the field validator and two combination checks. The dialog
' closes with OK only if all three pass; otherwise the errors go to the list's result column and
' to txtCombiErrorList.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.ServerProfile.Common
Imports DRADEVIO.bt.psa.v4.Pl.ExtensionInterface.App.Pl
Imports DRADEVIO.bt.psa.v4.Pl.ExtensionInterface.Data
Imports DRADEVIO.bt.psa.v4.Pl.ExtensionInterface.Utility
Imports DRADEVIO.bt.psa.v4.Pl.SdkLegacy.Common
Imports DRADEVIO.bt.psa.v4.Pl.SdkLegacy.ServerProfile
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits Form

#Region "Function"


#Region "GetControl"
    ''' <summary>
    ''' get ctl in dialog
    ''' </summary>
    Public Function GetControl(ByVal enmType As CConst.TypeProgramKey) As Control
        ' Each case returns the panel field of the same name, so the enum value and the panel stay
        ' one-to-one. A new panel has to be added here, in lstSetting_SelectedIndexChanged and in
        ' AllOff, or it will not be found, shown or hidden. ctlEmail has no case here, so it falls
        ' to Case Else like any other unlisted value.
        Select Case enmType

            ' The cases follow the same order as the Select in lstSetting_SelectedIndexChanged and
            ' the assignments in AllOff, which makes the three lists easy to compare when one of
            ' them changes.
            Case CConst.TypeProgramKey.ctlResolution
                Return Me.ctlResolution

            Case CConst.TypeProgramKey.ctlFaxResolution
                Return Me.ctlFaxResolution

            Case CConst.TypeProgramKey.ctlFileFormat
                Return Me.ctlFileFormat

            Case CConst.TypeProgramKey.ctlSearchablepdf
                Return Me.ctlSearchablepdf

            Case CConst.TypeProgramKey.ctlPdf_A
                Return Me.ctlPdf_A

            Case CConst.TypeProgramKey.ctlLinearizedPdf
                Return Me.ctlLinearizedPdf

            Case CConst.TypeProgramKey.ctlSignatureSetting
                Return Me.ctlSignatureSetting

            Case CConst.TypeProgramKey.ctlOfficeOpenXml
                Return Me.ctlOfficeOpenXml

            Case CConst.TypeProgramKey.ctlDuplexMode
                Return Me.ctlDuplexMode

            Case CConst.TypeProgramKey.ctlOriginalImage
                Return Me.ctlOriginalImage

            Case CConst.TypeProgramKey.ctlAutoColor
                Return Me.ctlAutoColor

            Case CConst.TypeProgramKey.ctlDensity
                Return Me.ctlDensity

            Case CConst.TypeProgramKey.ctlBackDensity
                Return Me.ctlBackDensity

            Case CConst.TypeProgramKey.ctlBrightness
                Return Me.ctlBrightness

            Case CConst.TypeProgramKey.ctlDespeckleOriginMode
                Return Me.ctlDespeckleOriginMode

            Case CConst.TypeProgramKey.ctlSize
                Return Me.ctlSize

            Case CConst.TypeProgramKey.ctlOrientation
                Return Me.ctlOrientation

            Case CConst.TypeProgramKey.ctlFillImage
                Return Me.ctlFillImage

            Case CConst.TypeProgramKey.ctlBindDirection
                Return Me.ctlBindDirection

            Case CConst.TypeProgramKey.ctlSpecial
                Return Me.ctlSpecial

            Case CConst.TypeProgramKey.ctlThick
                Return Me.ctlThick

            Case CConst.TypeProgramKey.ctlBookCopy
                Return Me.ctlBookCopy

            Case CConst.TypeProgramKey.ctlWhitePaperRemoval
                Return Me.ctlWhitePaperRemoval

            Case CConst.TypeProgramKey.ctlThinPaperOriginMode
                Return Me.ctlThinPaperOriginMode

            Case CConst.TypeProgramKey.ctlPageCopy
                Return Me.ctlPageCopy

            Case CConst.TypeProgramKey.ctlZoom
                Return Me.ctlZoom

            ' ctlDividedReading, ctlNegPosReverse and ctlNoImageAreaErase follow the same pattern
            ' as the other cases; they just have no blank line between them.
            Case CConst.TypeProgramKey.ctlDividedReading
                Return Me.ctlDividedReading
            Case CConst.TypeProgramKey.ctlNegPosReverse
                Return Me.ctlNegPosReverse
            Case CConst.TypeProgramKey.ctlNoImageAreaErase
                Return Me.ctlNoImageAreaErase

            Case CConst.TypeProgramKey.ctlErase
                Return Me.ctlErase

            Case CConst.TypeProgramKey.ctlStamp
                Return Me.ctlStamp

            Case CConst.TypeProgramKey.ctlStampComposit
                Return Me.ctlStampComposit

            ' The overlay panels form three groups, marked by the _D, _P and _S suffixes. Each
            ' group has a head panel and then its own sub-panels, and each sub-panel has its own
            ' enum value, so every one of them can be fetched on its own.
            Case CConst.TypeProgramKey.ctlOverLay_D
                Return Me.ctlOverLay_D

            Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat
                Return Me.ctlOverLay_D_DateFormat

            Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat
                Return Me.ctlOverLay_D_TimeFormat

            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage
                Return Me.ctlOverLay_D_PrintPage

            Case CConst.TypeProgramKey.ctlOverLay_D_Color
                Return Me.ctlOverLay_D_Color

            Case CConst.TypeProgramKey.ctlOverLay_D_FontSize
                Return Me.ctlOverLay_D_FontSize

            Case CConst.TypeProgramKey.ctlOverLay_D_FontType
                Return Me.ctlOverLay_D_FontType

            Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos
                Return Me.ctlOverLay_D_PrintPos

            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR
                Return Me.ctlOverLay_D_SetAdjustLR

            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                Return Me.ctlOverLay_D_AmountAdjustLR

            Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB
                Return Me.ctlOverLay_D_SetAdjustTB

            Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                Return Me.ctlOverLay_D_AmountAdjustTB

            ' The _P group has StartPage, StartChapter and PageKind panels instead of the date and
            ' time format panels. Its colour, font, position and adjust panels repeat the _D
            ' layout.
            Case CConst.TypeProgramKey.ctlOverLay_P
                Return Me.ctlOverLay_P

            Case CConst.TypeProgramKey.ctlOverLay_P_StartPage
                Return Me.ctlOverLay_P_StartPage

            Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter
                Return Me.ctlOverLay_P_StartChapter

            Case CConst.TypeProgramKey.ctlOverLay_P_PageKind
                Return Me.ctlOverLay_P_PageKind

            Case CConst.TypeProgramKey.ctlOverLay_P_Color
                Return Me.ctlOverLay_P_Color

            Case CConst.TypeProgramKey.ctlOverLay_P_FontSize
                Return Me.ctlOverLay_P_FontSize

            Case CConst.TypeProgramKey.ctlOverLay_P_FontType
                Return Me.ctlOverLay_P_FontType

            Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos
                Return Me.ctlOverLay_P_PrintPos

            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR
                Return Me.ctlOverLay_P_SetAdjustLR

            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                Return Me.ctlOverLay_P_AmountAdjustLR

            Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB
                Return Me.ctlOverLay_P_SetAdjustTB

            Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                Return Me.ctlOverLay_P_AmountAdjustTB

            ' The _S group has TypeSelect, StampTypeUser and StampType panels and no FontType
            ' panel. Callers asking for a panel that is not in this list get Nothing.
            Case CConst.TypeProgramKey.ctlOverLay_S
                Return Me.ctlOverLay_S

            Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect
                Return Me.ctlOverLay_S_TypeSelect

            Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser
                Return Me.ctlOverLay_S_StampTypeUser

            Case CConst.TypeProgramKey.ctlOverLay_S_StampType
                Return Me.ctlOverLay_S_StampType

            Case CConst.TypeProgramKey.ctlOverLay_S_Color
                Return Me.ctlOverLay_S_Color

            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage
                Return Me.ctlOverLay_S_PrintPage

            Case CConst.TypeProgramKey.ctlOverLay_S_FontSize
                Return Me.ctlOverLay_S_FontSize

            Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos
                Return Me.ctlOverLay_S_PrintPos

            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR
                Return Me.ctlOverLay_S_SetAdjustLR

            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                Return Me.ctlOverLay_S_AmountAdjustLR

            Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB
                Return Me.ctlOverLay_S_SetAdjustTB

            Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                Return Me.ctlOverLay_S_AmountAdjustTB
            ' ctlHeaderFooter is the last mapped type. Anything after it in the enum, and
            ' ctlEmail, ends in Case Else.
            Case CConst.TypeProgramKey.ctlHeaderFooter
                Return Me.ctlHeaderFooter
            ' Returning Nothing instead of throwing means every caller must check the result
            ' before using it, for example before setting Visible or Enabled on it.
            Case Else
                Return Nothing
        End Select
    End Function

#End Region

    ''' <summary>
    ''' Returns the "EditMode_Update" resource text when the value differs from its default, and ""
    ''' when it does not. Booleans compare without regard to case only when both strings are "true"
    ''' or "false" in some casing. For example, "True" and "true" are both lowercased, so they match
    ''' and the result is "". "ABC" and "abc" are not booleans, so they keep their case, differ, and
    ''' give the update text.
    ''' </summary>
    Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
        Try
            ' Or and And do not short-circuit, so all four ToLower calls run. A Nothing in either
            ' argument throws here, and the Catch turns that into "".
            If (strValue.ToLower() = "false" Or strValue.ToLower() = "true") _
                And (strDefaultValue.ToLower() = "false" Or strDefaultValue.ToLower() = "true") Then
                strValue = strValue.ToLower()
                strDefaultValue = strDefaultValue.ToLower()
            End If

            ' Comparison happens after the optional lowercasing, so only the boolean pair is made
            ' case-insensitive; any other text is compared as passed.
            If strValue <> strDefaultValue Then
                Return GetResource("EditMode_Update")
            End If
            Return ""
        Catch
        End Try
        ' Reached only when an exception was swallowed. The caller cannot tell a failure from an
        ' unchanged value, because both return "".
        Return ""
    End Function

#End Region

#Region "Event Click"

    ''' <summary>
    ''' Handles the Click event of the btnOK control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' strMsg is handed to the validator and is not read again in this handler. strErrorMessage
        ' collects the text from both combination checks.
        Dim strMsg As String = ""
        Dim bolHasError As Boolean = False
        Dim strErrorMessage As String = ""

        ' Has to run first: the validator and both combination checks read myEditProgramKey, not
        ' the controls, so skipping this step would validate the values from before the last edit.
        GUIToObject(myEditProgramKey)
        For ind As Integer = 0 To lstSetting.Items.Count - 1
            ' The result column holds the per-row error text. It is cleared on every OK so that
            ' text from an earlier attempt does not remain. Each row needs at least five subitems,
            ' or this indexer throws.
            lstSetting.Items(ind).SubItems(COLUMN_RESULT).Text = ""
        Next

        ' The combination error list is hidden and emptied before the checks, so text from an
        ' earlier failed OK does not stay on screen after the problem is fixed.
        Call VisibleCombinationErrorList(False)
        txtCombiErrorList.Text = ""

        ' A validator failure sets bolHasError but does not exit. The combination checks still
        ' run, so field errors and combination errors appear together after one click.
        ' SetErrorMessageControl runs before SetFocusErrorControl, and both run only on failure.
        If Utility.CProgramKey.Validator(myEditProgramKey, strMsg, "", False, DateTime.Now.ToString, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) = False Then
            bolHasError = True
            Call SetErrorMessageControl()
            Call SetFocusErrorControl()
        End If

        ' OrElse short-circuits. When chkDisableCombination fails, chkDisableComboStamp is never
        ' called, so the long-origin stamp message appears only when the general combination check
        ' finds nothing. Both checks append to the same strErrorMessage, which is shown as one
        ' block.
        If Not chkDisableCombination(myEditProgramKey, strErrorMessage) OrElse Not chkDisableComboStamp(myEditProgramKey, strErrorMessage) Then
            bolHasError = True
            txtCombiErrorList.Text = strErrorMessage
            Call VisibleCombinationErrorList(True)
        End If

        ' Any failure shows one error box and leaves DialogResult unset, so the modal dialog stays
        ' open for correction. Field-level details are not repeated in this message.
        If bolHasError Then
            myMessageBox.ShowErrorMsgBackDetail("Error_ErrorDataExist", "")
            Exit Sub
        End If

        ' Setting DialogResult on a form shown with ShowDialog closes it. The caller then reads
        ' myEditProgramKey, which GUIToObject has already filled.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Returns True only when the combination rules for the "ProgramKey" context and the key's send
    ''' group report no conflicting items. Each conflicting item adds one line to strErrorMessage.
    ''' For example, two conflicting items give a two-element array, two lines each ending in a
    ''' newline, and False. No items give an empty array, leave the text unchanged, and give True.
    ''' </summary>
    Private Function chkDisableCombination(ByVal objEditProgramKey As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey, ByRef strErrorMessage As String) As Boolean
        Dim arrList As ArrayList
        ' This instance, built from the data folder, is used only to turn items into messages. The
        ' check itself runs on the object returned by the shared CreateDisableDefine call on the
        ' next line.
        Dim objDisableDefines As DisableCombination.CDisableDefines = New DisableCombination.CDisableDefines(myParameterInfo.DataFolderPath)
        arrList = DisableCombination.CDisableDefines.CreateDisableDefine("", "ProgramKey", objEditProgramKey.SendConfiguration.SendGroup).CheckCombination(objEditProgramKey)

        Dim i As Integer
        ' With zero items the bound is -1. In Visual Basic that makes a zero-length array rather
        ' than an error, so the loops below simply do not run.
        Dim arrErrorMessage(arrList.Count - 1) As String

        For i = 0 To arrList.Count - 1
            arrErrorMessage(i) = objDisableDefines.GetErrorMessage(CType(arrList(i), DisableCombination.CDisableDefineItem))
        Next

        ' The Length test adds nothing beyond the For loop, which already runs zero times for an
        ' empty array. Each message, the last one included, is followed by Environment.NewLine.
        If arrErrorMessage.Length <> 0 Then
            For j As Integer = 0 To arrErrorMessage.Length - 1
                ' Messages are appended to what the caller passed in, not written over it.
                ' btnOK_Click passes "", so the text holds only this check's messages when it
                ' reaches the stamp check.
                strErrorMessage = strErrorMessage & arrErrorMessage(j) & Environment.NewLine
            Next
        End If

        ' The result depends on the item count, not on the message text, so an item whose message
        ' comes back empty still fails the check.
        If arrList.Count = 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Applies only when SpecialOriginModeType equals "LongOrigin"; every other mode returns True
    ''' without looking at stamps. In that mode at most one of the four text-print stamps (Stamp,
    ''' PageStamp, DateStamp, HeaderFooterStamp) may be enabled. For example, Stamp plus DateStamp
    ''' gives a count of 2 and False; PageStamp alone gives 1 and True.
    ''' </summary>
    Private Function chkDisableComboStamp(ByVal objEditProgramKey As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CProgramKey, ByRef strErrorMessage As String) As Boolean
        If objEditProgramKey.ScanConfiguration.SpecialOriginModeType = "LongOrigin" Then
            Dim countNumStamp As Integer = 0

            If objEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.IsEnable Then
                countNumStamp = countNumStamp + 1
            End If

            If objEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.IsEnable Then
                countNumStamp = countNumStamp + 1
            End If

            If objEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable Then
                countNumStamp = countNumStamp + 1
            End If

            If objEditProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable Then
                countNumStamp = countNumStamp + 1
            End If

            ' A count of 0 passes as well, so long-origin mode with no stamps enabled is allowed.
            If countNumStamp > 1 Then
                ' A caller may pass a Nothing reference, so it is turned into "" first and the
                ' appended line is then the only content.
                If strErrorMessage Is Nothing Then
                    strErrorMessage = ""
                End If
                ' The message comes from the resource table under
                ' "DisableCombination_LongOriginandStamps" and ends with a newline, like the lines
                ' from chkDisableCombination, so both join into one list.
                strErrorMessage = strErrorMessage & CResource.GetResource("DisableCombination_LongOriginandStamps", "", "") & Environment.NewLine
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Handles the Click event of the btnCancel control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' No GUIToObject call and no validation here, so edits made in the panels are not copied
        ' into myEditProgramKey by this handler.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

#End Region

#Region "Event Selected"

    ''' <summary>
    ''' Handles the SelectedIndexChanged event of the lstSetting control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When the event fires with nothing selected, as a ListView does while one row is
        ' deselected before the next is selected, nothing changes, so the previous panel stays
        ' visible until the new row arrives.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' All panels are hidden first, so at most one is visible after the Select, even when
            ' moving between two rows whose panels overlap.
            Call AllOff()
            ' Only the first selected row counts. Its Tag must hold the TypeProgramKey value given
            ' when the row was filled, or the cast fails.
            Dim myEnmType As CConst.TypeProgramKey = CType(lstSetting.Items(lstSetting.SelectedIndices.Item(0)).Tag, CConst.TypeProgramKey)
            Select Case myEnmType

                ' The ctlEmail row has no panel of its own, so selecting it leaves every panel
                ' hidden. GetControl likewise returns Nothing for it.
                Case CConst.TypeProgramKey.ctlEmail

                Case CConst.TypeProgramKey.ctlResolution
                    ctlResolution.Visible = True

                Case CConst.TypeProgramKey.ctlFaxResolution
                    ctlFaxResolution.Visible = True

                Case CConst.TypeProgramKey.ctlFileFormat
                    ctlFileFormat.Visible = True

                Case CConst.TypeProgramKey.ctlSearchablepdf
                    ctlSearchablepdf.Visible = True

                Case CConst.TypeProgramKey.ctlPdf_A
                    ctlPdf_A.Visible = True

                Case CConst.TypeProgramKey.ctlLinearizedPdf
                    ctlLinearizedPdf.Visible = True

                Case CConst.TypeProgramKey.ctlSignatureSetting
                    ctlSignatureSetting.Visible = True

                Case CConst.TypeProgramKey.ctlOfficeOpenXml
                    ctlOfficeOpenXml.Visible = True

                Case CConst.TypeProgramKey.ctlDuplexMode
                    ctlDuplexMode.Visible = True

                Case CConst.TypeProgramKey.ctlOriginalImage
                    ctlOriginalImage.Visible = True

                Case CConst.TypeProgramKey.ctlAutoColor
                    ctlAutoColor.Visible = True

                Case CConst.TypeProgramKey.ctlDensity
                    ctlDensity.Visible = True

                Case CConst.TypeProgramKey.ctlBackDensity
                    ctlBackDensity.Visible = True

                Case CConst.TypeProgramKey.ctlBrightness
                    ctlBrightness.Visible = True

                Case CConst.TypeProgramKey.ctlDespeckleOriginMode
                    ctlDespeckleOriginMode.Visible = True

                Case CConst.TypeProgramKey.ctlSize
                    ctlSize.Visible = True

                Case CConst.TypeProgramKey.ctlOrientation
                    ctlOrientation.Visible = True

                Case CConst.TypeProgramKey.ctlFillImage
                    ctlFillImage.Visible = True

                Case CConst.TypeProgramKey.ctlBindDirection
                    ctlBindDirection.Visible = True

                Case CConst.TypeProgramKey.ctlSpecial
                    ctlSpecial.Visible = True

                Case CConst.TypeProgramKey.ctlThick
                    ctlThick.Visible = True

                Case CConst.TypeProgramKey.ctlBookCopy
                    ctlBookCopy.Visible = True

                Case CConst.TypeProgramKey.ctlWhitePaperRemoval
                    ctlWhitePaperRemoval.Visible = True

                Case CConst.TypeProgramKey.ctlThinPaperOriginMode
                    ctlThinPaperOriginMode.Visible = True

                Case CConst.TypeProgramKey.ctlPageCopy
                    ctlPageCopy.Visible = True

                Case CConst.TypeProgramKey.ctlZoom
                    ctlZoom.Visible = True

                ' Like the other cases, these make only the matching panel visible. The panel's
                ' values are not read or changed here.
                Case CConst.TypeProgramKey.ctlDividedReading
                    ctlDividedReading.Visible = True
                Case CConst.TypeProgramKey.ctlNegPosReverse
                    ctlNegPosReverse.Visible = True
                Case CConst.TypeProgramKey.ctlNoImageAreaErase
                    ctlNoImageAreaErase.Visible = True
                Case CConst.TypeProgramKey.ctlErase
                    ctlErase.Visible = True

                ' ctlStamp and ctlStampComposit are separate panels from the ctlOverLay_S group
                ' below, each with its own enum value and row.
                Case CConst.TypeProgramKey.ctlStamp
                    ctlStamp.Visible = True

                Case CConst.TypeProgramKey.ctlStampComposit
                    ctlStampComposit.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D
                    ctlOverLay_D.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_DateFormat
                    ctlOverLay_D_DateFormat.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_TimeFormat
                    ctlOverLay_D_TimeFormat.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_PrintPage
                    ctlOverLay_D_PrintPage.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_Color
                    ctlOverLay_D_Color.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_FontSize
                    ctlOverLay_D_FontSize.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_FontType
                    ctlOverLay_D_FontType.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_PrintPos
                    ctlOverLay_D_PrintPos.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR
                    ctlOverLay_D_SetAdjustLR.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                    ctlOverLay_D_AmountAdjustLR.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB
                    ctlOverLay_D_SetAdjustTB.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                    ctlOverLay_D_AmountAdjustTB.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P
                    ctlOverLay_P.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_StartPage
                    ctlOverLay_P_StartPage.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_StartChapter
                    ctlOverLay_P_StartChapter.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_PageKind
                    ctlOverLay_P_PageKind.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_Color
                    ctlOverLay_P_Color.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_FontSize
                    ctlOverLay_P_FontSize.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_FontType
                    ctlOverLay_P_FontType.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_PrintPos
                    ctlOverLay_P_PrintPos.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR
                    ctlOverLay_P_SetAdjustLR.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                    ctlOverLay_P_AmountAdjustLR.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB
                    ctlOverLay_P_SetAdjustTB.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                    ctlOverLay_P_AmountAdjustTB.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S
                    ctlOverLay_S.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_TypeSelect
                    ctlOverLay_S_TypeSelect.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser
                    ctlOverLay_S_StampTypeUser.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_StampType
                    ctlOverLay_S_StampType.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_Color
                    ctlOverLay_S_Color.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_PrintPage
                    ctlOverLay_S_PrintPage.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_FontSize
                    ctlOverLay_S_FontSize.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_PrintPos
                    ctlOverLay_S_PrintPos.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR
                    ctlOverLay_S_SetAdjustLR.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                    ctlOverLay_S_AmountAdjustLR.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB
                    ctlOverLay_S_SetAdjustTB.Visible = True

                Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                    ctlOverLay_S_AmountAdjustTB.Visible = True

                ' ctlHeaderFooter is the last type with a panel. The list rows, GetControl and
                ' AllOff all end with it too.
                Case CConst.TypeProgramKey.ctlHeaderFooter
                    ctlHeaderFooter.Visible = True
                ' Unknown Tag values leave every panel hidden instead of throwing, so a row added
                ' without a matching case shows an empty detail area.
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Hides every panel that GetControl can return, so lstSetting_SelectedIndexChanged can then
    ''' show just one. A panel added to the form but not here would stay visible beside whichever
    ''' panel is shown next.
    ''' </summary>
    Private Sub AllOff()
        Me.ctlResolution.Visible = False
        Me.ctlFaxResolution.Visible = False
        Me.ctlFileFormat.Visible = False
        Me.ctlSearchablepdf.Visible = False
        Me.ctlPdf_A.Visible = False
        Me.ctlLinearizedPdf.Visible = False
        Me.ctlSignatureSetting.Visible = False
        Me.ctlOfficeOpenXml.Visible = False
        Me.ctlDuplexMode.Visible = False
        Me.ctlOriginalImage.Visible = False
        Me.ctlAutoColor.Visible = False
        Me.ctlDensity.Visible = False
        Me.ctlBackDensity.Visible = False
        Me.ctlBrightness.Visible = False
        Me.ctlDespeckleOriginMode.Visible = False
        Me.ctlSize.Visible = False
        Me.ctlOrientation.Visible = False
        Me.ctlFillImage.Visible = False
        Me.ctlBindDirection.Visible = False
        Me.ctlSpecial.Visible = False
        Me.ctlThick.Visible = False
        Me.ctlBookCopy.Visible = False
        Me.ctlWhitePaperRemoval.Visible = False
        Me.ctlThinPaperOriginMode.Visible = False
        Me.ctlPageCopy.Visible = False
        Me.ctlZoom.Visible = False
        Me.ctlDividedReading.Visible = False
        Me.ctlNegPosReverse.Visible = False
        Me.ctlNoImageAreaErase.Visible = False
        Me.ctlErase.Visible = False
        Me.ctlStamp.Visible = False
        Me.ctlStampComposit.Visible = False
        ' The three overlay groups are hidden member by member, in the same order as GetControl
        ' lists them, because each sub-panel is a separate field with its own Visible flag.
        Me.ctlOverLay_D.Visible = False
        Me.ctlOverLay_D_DateFormat.Visible = False
        Me.ctlOverLay_D_TimeFormat.Visible = False
        Me.ctlOverLay_D_PrintPage.Visible = False
        Me.ctlOverLay_D_Color.Visible = False
        Me.ctlOverLay_D_FontSize.Visible = False
        Me.ctlOverLay_D_FontType.Visible = False
        Me.ctlOverLay_D_PrintPos.Visible = False
        Me.ctlOverLay_D_SetAdjustLR.Visible = False
        Me.ctlOverLay_D_AmountAdjustLR.Visible = False
        Me.ctlOverLay_D_SetAdjustTB.Visible = False
        Me.ctlOverLay_D_AmountAdjustTB.Visible = False
        Me.ctlOverLay_P.Visible = False
        Me.ctlOverLay_P_StartPage.Visible = False
        Me.ctlOverLay_P_StartChapter.Visible = False
        Me.ctlOverLay_P_PageKind.Visible = False
        Me.ctlOverLay_P_Color.Visible = False
        Me.ctlOverLay_P_FontSize.Visible = False
        Me.ctlOverLay_P_FontType.Visible = False
        Me.ctlOverLay_P_PrintPos.Visible = False
        Me.ctlOverLay_P_SetAdjustLR.Visible = False
        Me.ctlOverLay_P_AmountAdjustLR.Visible = False
        Me.ctlOverLay_P_SetAdjustTB.Visible = False
        Me.ctlOverLay_P_AmountAdjustTB.Visible = False
        Me.ctlOverLay_S.Visible = False
        Me.ctlOverLay_S_TypeSelect.Visible = False
        Me.ctlOverLay_S_StampTypeUser.Visible = False
        Me.ctlOverLay_S_StampType.Visible = False
        Me.ctlOverLay_S_Color.Visible = False
        Me.ctlOverLay_S_PrintPage.Visible = False
        Me.ctlOverLay_S_FontSize.Visible = False
        Me.ctlOverLay_S_PrintPos.Visible = False
        Me.ctlOverLay_S_SetAdjustLR.Visible = False
        Me.ctlOverLay_S_AmountAdjustLR.Visible = False
        Me.ctlOverLay_S_SetAdjustTB.Visible = False
        Me.ctlOverLay_S_AmountAdjustTB.Visible = False
        ' ctlHeaderFooter is the last panel. No other controls, such as lstSetting or
        ' txtCombiErrorList, are changed here.
        Me.ctlHeaderFooter.Visible = False

    End Sub

#End Region

End Class
End Namespace
