' Fills and maintains the settings list view of the scan-settings form, and loads a program key's
' stored values into the form's controls. Each list row is created from a CConst.TypeProgramKey
' value: the row's Tag holds that enum value, and the matching control's Tag holds the row index,
' so rows and controls can be found from each other. ObjectToGUI loads every control from
' myEditProgramKey, sets the enable states, and calls AddHandlerProcess at the very end. The
' enable helpers keep each control's Enabled flag and its list row in step, drawing disabled rows
' in SystemColors.ControlDark and enabled rows in WindowText. InitObject copies selected scan and
' colour values from myOriginalProgramKey back into a program key object.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Address.ProgramKey.Detail
    Partial Public Class FScanSetting
        Inherits System.Windows.Forms.Form

#Region "SubRoutine"

        ''' <summary>
        ''' コントロールの使用可・不可を設定します。
        ''' </summary>
        ''' <param name="blnEnable">[in]使用可・不可設定。Trueで使用可能、Falseで使用不可</param>
        ''' <remarks></remarks>
        Private Sub SetControlEnablePrintOverLay_Stamp(ByVal blnEnable As Boolean)
            'スタンプ
            ctlOverLay_S_TypeSelect.Enabled = blnEnable
            ' Starts as an empty string, so if GetData leaves it unchanged the selection counts as
            ' neither known stamp type and the Else branch disables everything.
            Dim svalue As String = ""
            ctlOverLay_S_TypeSelect.GetData(svalue)
            ' Fixed stamp: only the fixed stamp-type control follows blnEnable. The user
            ' stamp-type control is switched off whatever blnEnable is, because If(Not blnEnable,
            ' False, False) gives False in both cases.
            If svalue = "FixedStamp" Then
                ctlOverLay_S_StampTypeUser.Enabled = If(Not blnEnable, False, False)
                ctlOverLay_S_StampType.Enabled = blnEnable
                blnEnable = blnEnable
            ElseIf svalue = "UserStamp" Then
                ' User stamp: mirrors the fixed case, so only the user stamp-type control follows
                ' blnEnable.
                ctlOverLay_S_StampTypeUser.Enabled = blnEnable
                ctlOverLay_S_StampType.Enabled = If(Not blnEnable, False, False)
                blnEnable = blnEnable
            Else
                ' Any other selection turns off both stamp-type controls. It also forces blnEnable
                ' to False, so colour, page, font size, position and both adjustments below are
                ' disabled even when the stamp itself is on.
                ctlOverLay_S_StampTypeUser.Enabled = If(Not blnEnable, False, False)
                ctlOverLay_S_StampType.Enabled = If(Not blnEnable, False, False)
                blnEnable = If(Not blnEnable, False, False)

            End If

            ' Prefix "ctlOverLay_S_" greys or restores every child row of the stamp group, but not
            ' the ctlOverLay_S row itself, which has no trailing underscore. It must run before
            ' the next two lines, which then override the two stamp-type rows with their own
            ' states.
            SetEnablePrintOverLayListItem(blnEnable, ctlOverLay_S.Name & "_")
            SetEnableListItem(ctlOverLay_S_StampTypeUser.Enabled, ctlOverLay_S_StampTypeUser.Name)
            SetEnableListItem(ctlOverLay_S_StampType.Enabled, ctlOverLay_S_StampType.Name)
            ctlOverLay_S_Color.Enabled = blnEnable
            ctlOverLay_S_PrintPage.Enabled = blnEnable
            ctlOverLay_S_FontSize.Enabled = blnEnable
            ctlOverLay_S_PrintPos.Enabled = blnEnable
            ctlOverLay_S_SetAdjustLR.Enabled = blnEnable
            ctlOverLay_S_SetAdjustTB.Enabled = blnEnable
            ' The amount control is enabled only when three things hold: the adjust-direction
            ' control holds something other than the "False" string, the scan-setting "on" radio
            ' button is checked, and blnEnable is True. For example, a direction value with the
            ' radio on and the stamp on gives True, while the "False" string written by
            ' ObjectToGUI for a disabled axis gives False.
            Call SetControlEnable4AmountAdjust(CBool(CBool(If(ctlOverLay_S_SetAdjustLR.GetValue() <> Convert.ToString(False) AndAlso CBool(rdoEntryOn_Acs.Checked), True, False)) And blnEnable), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR)
            Call SetControlEnable4AmountAdjust(CBool(CBool(If(ctlOverLay_S_SetAdjustTB.GetValue() <> Convert.ToString(False) AndAlso CBool(rdoEntryOn_Acs.Checked), True, False)) And blnEnable), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB)

        End Sub

        ''' <summary>
        ''' 位置調整量のコントロールの使用可・不可を設定します。
        ''' </summary>
        ''' <param name="blnEnable">[in]使用可・不可設定</param>
        ''' <param name="enmType">[in]設定項目</param>
        ''' <remarks></remarks>
        Private Sub SetControlEnable4AmountAdjust(ByVal blnEnable As Boolean, ByVal enmType As CConst.TypeProgramKey)
            ' Maps an adjust-amount type to its control and list row, for the date (D), page (P)
            ' and stamp (S) groups. Any other enum value matches no Case, and nothing changes.
            Select Case enmType
                Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR
                    ctlOverLay_D_AmountAdjustLR.Enabled = blnEnable
                    SetEnableListItem(blnEnable, ctlOverLay_D_AmountAdjustLR.Name)
                Case CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB
                    ctlOverLay_D_AmountAdjustTB.Enabled = blnEnable
                    SetEnableListItem(blnEnable, ctlOverLay_D_AmountAdjustTB.Name)
                Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR
                    ctlOverLay_P_AmountAdjustLR.Enabled = blnEnable
                    SetEnableListItem(blnEnable, ctlOverLay_P_AmountAdjustLR.Name)
                Case CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB
                    ctlOverLay_P_AmountAdjustTB.Enabled = blnEnable
                    SetEnableListItem(blnEnable, ctlOverLay_P_AmountAdjustTB.Name)
                Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR
                    ctlOverLay_S_AmountAdjustLR.Enabled = blnEnable
                    SetEnableListItem(blnEnable, ctlOverLay_S_AmountAdjustLR.Name)
                Case CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB
                    ctlOverLay_S_AmountAdjustTB.Enabled = blnEnable
                    SetEnableListItem(blnEnable, ctlOverLay_S_AmountAdjustTB.Name)
            End Select
        End Sub

        ''' <summary>
        ''' 指定されたキーのコントロールが使用不能だった場合に、リストの項目を半透明にする
        ''' </summary>
        ''' <param name="blnEnabled">[in]コントロールの状態</param>
        ''' <param name="strTarget">[in]対象コントロール用のキー文字列</param>
        ''' <remarks></remarks>
        Private Sub SetEnableListItem(ByVal blnEnabled As Boolean, ByVal strTarget As String)
            ' Finds the row whose Tag text equals strTarget. Tag holds the enum value set in
            ' CreateViewSubItem, so its ToString is the enum member name. A row is found only when
            ' the control's Name is spelled the same as that member.
            For Each lviitem As ListViewItem In Me.lstSetting.Items
                ' Tag must be non-null on every row scanned before the match. Rows built by
                ' CreateViewSubItem always have one.
                If lviitem.Tag.ToString = strTarget Then
                    If blnEnabled Then
                        lviitem.ForeColor = System.Drawing.SystemColors.WindowText
                    Else
                        lviitem.ForeColor = System.Drawing.SystemColors.ControlDark
                    End If
                    ' Only the first matching row is recoloured, so duplicate rows for the same
                    ' type would keep their old colour.
                    Exit For
                End If
            Next
        End Sub



        ''' <summary>
        ''' スタンプの使用可能・不可能に合わせて、対象のリストアイテムの表示を切り替えます。
        ''' </summary>
        ''' <param name="blnEnabled"></param>
        ''' <param name="strTarget"></param>
        ''' <remarks></remarks>
        Private Sub SetEnablePrintOverLayListItem(ByVal blnEnabled As Boolean, ByVal strTarget As String)
            ' Unlike SetEnableListItem, this recolours every row whose Tag text starts with
            ' strTarget. It does not stop at the first match, so a whole group is handled at once.
            For Each lviItem As ListViewItem In Me.lstSetting.Items
                ' Checking the length first keeps Substring from throwing on tags shorter than the
                ' prefix. AndAlso skips the Substring call when the tag is too short.
                If lviItem.Tag.ToString.Length >= strTarget.Length _
                    AndAlso lviItem.Tag.ToString.Substring(0, strTarget.Length) = strTarget Then
                    If blnEnabled Then
                        lviItem.ForeColor = SystemColors.WindowText
                    Else
                        lviItem.ForeColor = SystemColors.ControlDark
                    End If
                End If
            Next
        End Sub

        ''' <summary>
        ''' [原稿設定]の表示する項目を追加します。
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub DispOriginalSetting()
            ' The group title comes from resources and is shown in the second column of every row
            ' this method adds.
            Dim strTitle As String
            strTitle = GetResource("ColumnTitleName_Original")
            '向き
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_Direction"), CConst.TypeProgramKey.ctlOrientation)
            '製本方向
            If (Not myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY) Or
                    (myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                Call CreateViewSubItem(strTitle, GetResource("ColumnName_BindDirection"), CConst.TypeProgramKey.ctlBindDirection)
            End If

            ' 特殊原稿
            If (Not myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY) Or
                    (myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                Call CreateViewSubItem(strTitle, GetResource("ColumnName_Supecial"), CConst.TypeProgramKey.ctlSpecial)
            End If

            ' 製本コピー
            If (Not myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY) Or
                    (myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                Call CreateViewSubItem(strTitle, GetResource("ColumnName_BookCopy"), CConst.TypeProgramKey.ctlBookCopy)
            End If

            '白紙除去
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_WhitePaperRemoval"), CConst.TypeProgramKey.ctlWhitePaperRemoval)

        End Sub

        ''' <summary>
        ''' [その他設定]の表示する項目を追加します。
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub DispOtherSetting()
            Dim strTitle As String
            strTitle = GetResource("ColumnTitleName_Other")
            ' 原稿分割読み込み
            If (Not myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY) Or
                    (myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                Call CreateViewSubItem(strTitle, GetResource("ColumnName_DividedReading"), CConst.TypeProgramKey.ctlDividedReading)
            End If

            '消去
            If (Not myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY) Or
                    (myEditProgramKey.WhatIsMySendMode() = CEnumDefine.SendModeType.COPY And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                Call CreateViewSubItem(strTitle, GetResource("ColumnName_Erase"), CConst.TypeProgramKey.ctlErase)
            End If

            ' スタンプ
            If Not myDeviceInfo.IsA4Device() Then
                Call CreateViewSubItem(strTitle, GetResource("ColumnName_Stamp"), CConst.TypeProgramKey.ctlStamp)
            End If
        End Sub

        ''' <summary>
        ''' [スタンプ/重ね合わせ]の[日付]の表示する項目を追加します。
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub DispSOVLDateSetting()
            ' The group title uses the same resource text as the enable row's own name, so the
            ' first row of the group repeats its title.
            Dim strTitle As String
            strTitle = GetResource("ColumnName_DateStampEnable")
            ' Rows are numbered in call order through myListIndex. Changing the order of these
            ' calls changes which row index each control's Tag records.
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampEnable"), CConst.TypeProgramKey.ctlOverLay_D)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampDateType"), CConst.TypeProgramKey.ctlOverLay_D_DateFormat)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampTimeType"), CConst.TypeProgramKey.ctlOverLay_D_TimeFormat)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampOnly1stPage"), CConst.TypeProgramKey.ctlOverLay_D_PrintPage)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampColor"), CConst.TypeProgramKey.ctlOverLay_D_Color)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampCharacterPoint"), CConst.TypeProgramKey.ctlOverLay_D_FontSize)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampCharacterType"), CConst.TypeProgramKey.ctlOverLay_D_FontType) ' フォントフィールド
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampPosition"), CConst.TypeProgramKey.ctlOverLay_D_PrintPos)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampHorizontalEnable"), CConst.TypeProgramKey.ctlOverLay_D_SetAdjustLR)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampHorizontal"), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampVerticalEnable"), CConst.TypeProgramKey.ctlOverLay_D_SetAdjustTB)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_DateStampVertical"), CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB)
        End Sub
        ''' <summary>
        ''' [スタンプ/重ね合わせ]の[ページ]の表示する項目を追加します。
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub DispSOVLPageSetting()
            Dim strTitle As String
            strTitle = GetResource("ColumnName_PageStampEnable")
            ' Same layout as the date group, with the page enable row first and its title reused
            ' as the group name.
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampEnable"), CConst.TypeProgramKey.ctlOverLay_P)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampStartPage"), CConst.TypeProgramKey.ctlOverLay_P_StartPage)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampStartChapter"), CConst.TypeProgramKey.ctlOverLay_P_StartChapter)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampType"), CConst.TypeProgramKey.ctlOverLay_P_PageKind)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampColor"), CConst.TypeProgramKey.ctlOverLay_P_Color)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampCharacterPoint"), CConst.TypeProgramKey.ctlOverLay_P_FontSize)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampCharacterType"), CConst.TypeProgramKey.ctlOverLay_P_FontType) ' フォントフィールド
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampPosition"), CConst.TypeProgramKey.ctlOverLay_P_PrintPos)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampHorizontalEnable"), CConst.TypeProgramKey.ctlOverLay_P_SetAdjustLR)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampHorizontal"), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampVerticalEnable"), CConst.TypeProgramKey.ctlOverLay_P_SetAdjustTB)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_PageStampVertical"), CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB)
        End Sub
        ''' <summary>
        ''' [スタンプ/重ね合わせ]の[スタンプ]の表示する項目を追加します。
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub DispSOVLStampSetting()
            Dim strTitle As String
            strTitle = GetResource("ColumnName_CStampEnable")
            ' The enable row comes first. Its Tag text "ctlOverLay_S" lacks the trailing
            ' underscore, so SetEnablePrintOverLayListItem never greys it together with the rows
            ' that follow.
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampEnable"), CConst.TypeProgramKey.ctlOverLay_S)

            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampTypeSelect"), CConst.TypeProgramKey.ctlOverLay_S_TypeSelect)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampType"), CConst.TypeProgramKey.ctlOverLay_S_StampType)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampTypeUser"), CConst.TypeProgramKey.ctlOverLay_S_StampTypeUser)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampColor"), CConst.TypeProgramKey.ctlOverLay_S_Color)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampOnly1stPage"), CConst.TypeProgramKey.ctlOverLay_S_PrintPage)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampCharacterSize"), CConst.TypeProgramKey.ctlOverLay_S_FontSize)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampPosition"), CConst.TypeProgramKey.ctlOverLay_S_PrintPos)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampHorizontalEnable"), CConst.TypeProgramKey.ctlOverLay_S_SetAdjustLR)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampHorizontal"), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustLR)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampVerticalEnable"), CConst.TypeProgramKey.ctlOverLay_S_SetAdjustTB)
            Call CreateViewSubItem(strTitle, GetResource("ColumnName_CStampVertical"), CConst.TypeProgramKey.ctlOverLay_S_AmountAdjustTB)
        End Sub

        ''' <summary>
        ''' スキャン系の詳細設定状態一覧の項目を生成します。
        ''' </summary>
        ''' <param name="strTitle">[in]状態一覧の項目の名称</param>
        ''' <param name="strName">[in]状態一覧の項目名</param>
        ''' <param name="enmType">[in]設定項目</param>
        ''' <remarks></remarks>
        Private Sub CreateViewSubItem(ByVal strTitle As String, ByVal strName As String, ByVal enmType As CConst.TypeProgramKey)
            Dim strDisplayData As String
            Dim strDefaultData As String
            Dim strDisplayValue As String
            ' Each row needs three lookups for the same type: the value as stored for display, the
            ' default value, and the text shown in the value column.
            strDisplayData = GetDisplayData(enmType)
            strDefaultData = GetDefaultData(enmType)
            strDisplayValue = GetDisplayValue(enmType)

            Dim lviItem As ListViewItem
            ' The first column shows whatever GetEditMode returns from comparing the display data
            ' with the default data. Items.Add returns the new row, so the sub-items below are
            ' added to that row.
            lviItem = Me.lstSetting.Items.Add(GetEditMode(strDisplayData, strDefaultData))
            lviItem.SubItems.Add(strTitle)
            lviItem.SubItems.Add(strName)
            lviItem.SubItems.Add(strDisplayValue)
            ' Adds an empty trailing column to the row.
            lviItem.SubItems.Add("")
            ' The enum value is stored as the Tag. Both list-enable helpers compare against its
            ' ToString text.
            lviItem.Tag = enmType
            ' Links the control back to its row by index. This holds only while rows are added
            ' solely through this method and myListIndex equals the current row count. GetControl
            ' must return a control for every type added here, or this line throws.
            GetControl(enmType).Tag = myListIndex.ToString()
            myListIndex = myListIndex + 1
        End Sub

        ''' <summary>
        ''' オブジェクトからGUIに設定値を反映する.
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()
            ' The send group is read once and passed to both the file-format and bind-direction
            ' controls.
            Dim enmSendGroup As CEnumDefine.SendGroupType

            ' コンボボックスの値を設定
            Call InitCombo()

            ' 付加情報取得
            enmSendGroup = myEditProgramKey.WhatIsMySendGroup()

            ' 読み取りモード
            ctlResolution.SetData(myEditProgramKey.ScanConfiguration.Resolution.Type)

            'FAX解像度
            ctlFaxResolution.SetData(myEditProgramKey.ScanConfiguration.FaxResolution.Type)

            'ファイル形式
            ctlFileFormat.SetData(myEditProgramKey.ScanConfiguration.FileFormat, myEditProgramKey.ScanConfiguration.OutputPageMode, myEditProgramKey.ScanConfiguration.PageUnit, enmSendGroup)

            'ドキュメントとして検索可能なPDF
            ctlSearchablepdf.SetData(myEditProgramKey.ScanConfiguration.SearchablePdf.IsEnable, myEditProgramKey.ScanConfiguration.SearchablePdf.SelectLanguage, myEditProgramKey.ScanConfiguration.SearchablePdf.IsDirectionCorrectionSetting, myEditProgramKey.ScanConfiguration.SearchablePdf.IsSearchablePdfAutoFileName, myEditProgramKey.ScanConfiguration.IsOutlinePdf)

            'PDF/A
            ctlPdf_A.SetData(myEditProgramKey.ScanConfiguration.Pdf_A)

            'ページのWEB表示
            ctlLinearizedPdf.SetData(myEditProgramKey.ScanConfiguration.IsLinearizedPdf)

            '署名情報の追加
            ctlSignatureSetting.SetData(myEditProgramKey.ScanConfiguration.SignatureSetting.SignaturedValue)

            'Microsoft Officeファイルへの書き込み
            ctlOfficeOpenXml.SetData(myEditProgramKey.ScanConfiguration.OfficeOpenXml.IsOcrEnable, myEditProgramKey.ScanConfiguration.OfficeOpenXml.SelectLanguage, myEditProgramKey.ScanConfiguration.OfficeOpenXml.OutputType, myEditProgramKey.ScanConfiguration.OfficeOpenXml.IsDirectionCorrectionSetting, myEditProgramKey.ScanConfiguration.FileFormat)

            '両面原稿
            ctlDuplexMode.SetData(myEditProgramKey.ScanConfiguration.IsDuplexMode, myEditProgramKey.ScanConfiguration.IsCoverAndDuplex) '表1表紙

            '原稿画質
            ctlOriginalImage.SetData(myEditProgramKey.ScanConfiguration.OriginalImage.Type)

            '原稿サイズ
            ctlSize.SetData(myEditProgramKey.ScanConfiguration.OriginalSize, myDeviceInfo, myEditProgramKey)

            'スタンプ/合成
            ctlStampComposit.SetData(myEditProgramKey.ScanConfiguration.PdfMergeType)

            '自動カラー
            ctlAutoColor.SetData(myEditProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo, myEditProgramKey.JobCommonConfiguration.ColorInfo.Mode)

            '濃度
            ctlDensity.SetData(myEditProgramKey.JobCommonConfiguration.ImageAdjust.Density)

            '地汚れ調整
            ctlBackDensity.SetData(myEditProgramKey.JobCommonConfiguration.ImageAdjust.GroundAdjustmentMode,
                                   myEditProgramKey.JobCommonConfiguration.ImageAdjust.IsAutoExpo,
                                   myEditProgramKey.JobCommonConfiguration.ImageAdjust.BackGroundDensity)

            '原稿方向設定
            ctlOrientation.SetData(myEditProgramKey.ScanConfiguration.OriginalOrientation.Direction)

            '製本方向
            ctlBindDirection.SetData(myEditProgramKey.ScanConfiguration.Bind.IsAutoInfo, myEditProgramKey.ScanConfiguration.Bind.Direction, enmSendGroup)

            '特殊原稿
            ctlSpecial.SetData(myEditProgramKey.ScanConfiguration.SpecialOriginModeType)

            '厚原稿
            ctlThick.SetData(myEditProgramKey.ScanConfiguration.IsThick)

            '製本コピー
            ctlBookCopy.SetData(myEditProgramKey.ScanConfiguration.BookCopy.IsEnable,
                                myEditProgramKey.ScanConfiguration.BookCopy.BookCopyType,
                                myEditProgramKey.ScanConfiguration.BookCopy.Bind,
                                myEditProgramKey.ScanConfiguration.OriginalErase.Center)

            '白紙除去
            ctlWhitePaperRemoval.SetData(myEditProgramKey.ScanConfiguration.IsWhitePaperRemoval)

            '原稿分割読み込み
            ctlDividedReading.SetData(myEditProgramKey.ScanConfiguration.IsDividedReading)

            'スタンプ
            If Not myDeviceInfo.IsA4Device() Then
                ' Not loaded on an A4 device, matching DispOtherSetting, which shows no stamp row
                ' there.
                ctlStamp.SetData(myEditProgramKey.ScanConfiguration.IsDoneStamp)
            End If

            ' 消去
            ctlErase.SetData(myEditProgramKey.ScanConfiguration.OriginalErase)

            ' 日付印字
            ctlOverLay_D.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable)

            ' 日付印字 印字形式  年月日のみ
            ctlOverLay_D_DateFormat.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.DateType)

            ' 日付印字 印字形式  時分秒のみ
            ctlOverLay_D_TimeFormat.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.TimeType)

            ' 日付印字 部数 プリントシェアドライバ　SendMode=Print
            ctlOverLay_D_PrintPage.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.IsEnableOnly1stPage.ToString)

            ' 日付印字 印字色
            ctlOverLay_D_Color.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.Color)

            ' 日付印字 フォントサイズ
            ctlOverLay_D_FontSize.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.CharacterPoint)

            ' 日付印字 フォントタイプ
            ctlOverLay_D_FontType.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.CharacterType)

            ' 日付印字 印字位置
            ctlOverLay_D_PrintPos.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.Position)

            ' 左右 日付印字
            If (myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.IsEnable = False) Then
                ' A disabled horizontal adjustment is stored in the control as the string "False".
                ' SetControlEnablePrintOverLay_Stamp and the matching date and page logic treat
                ' this string as "no adjustment".
                ctlOverLay_D_SetAdjustLR.SetData(Convert.ToString(False))
            Else
                ctlOverLay_D_SetAdjustLR.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction)
            End If

            ' The amount is loaded even when the adjustment is off, so the stored value is kept
            ' for when the user turns it on.
            ctlOverLay_D_AmountAdjustLR.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value)

            '上下 日付印字 上下調整方向
            If (myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.IsEnable = False) Then
                ' Same rule as the horizontal case: a disabled vertical adjustment becomes the
                ' "False" string.
                ctlOverLay_D_SetAdjustTB.SetData(Convert.ToString(False))
            Else
                ctlOverLay_D_SetAdjustTB.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction)
            End If

            ctlOverLay_D_AmountAdjustTB.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value)

            ' ページ印字
            ctlOverLay_P.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.IsEnable)
            ' ページ印字 印字開始ページ
            ctlOverLay_P_StartPage.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.StartPage)

            'ページ印字 印字開始チャプター
            ctlOverLay_P_StartChapter.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.StartChapter)

            ' ページ印字 種類
            ctlOverLay_P_PageKind.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Type)

            ' ページ印字 印字色
            ctlOverLay_P_Color.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Color)

            ' ページ印字 フォントサイズ
            ctlOverLay_P_FontSize.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.CharacterPoint)

            ' ページ印字 フォントタイプ
            ctlOverLay_P_FontType.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.CharacterType)

            ' ページ印字 印字位置
            ctlOverLay_P_PrintPos.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.Position)

            ' 左右 ページ印字

            If (myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.IsEnable = False) Then
                ' Same handling for the page stamp's horizontal adjustment.
                ctlOverLay_P_SetAdjustLR.SetData(Convert.ToString(False))
            Else
                ctlOverLay_P_SetAdjustLR.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction)
            End If

            ctlOverLay_P_AmountAdjustLR.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value)

            '上下 ページ印字 上下調整方向
            If (myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.IsEnable = False) Then
                ' Same handling for the page stamp's vertical adjustment.
                ctlOverLay_P_SetAdjustTB.SetData(Convert.ToString(False))
            Else
                ctlOverLay_P_SetAdjustTB.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction)
            End If

            ctlOverLay_P_AmountAdjustTB.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value)

            ' スタンプ印字
            ctlOverLay_S.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.IsEnable)

            'スタンプ印字　スタンプ種類選択
            ctlOverLay_S_TypeSelect.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.TypeSelect)

            ' スタンプ印字　ダウンロード設定ファイル	文字列
            ctlOverLay_S_StampTypeUser.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.DownloadFileID)

            ' スタンプ印字　種類
            ctlOverLay_S_StampType.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Type)

            ' スタンプ印字 印字色
            ctlOverLay_S_Color.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Color)

            ' スタンプ印字  部数 プリントシェアドライバ　SendMode=Print
            ctlOverLay_S_PrintPage.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.IsOnly1stPage.ToString)

            ' スタンプ印字 文字サイズ
            ctlOverLay_S_FontSize.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize)

            ' スタンプ印字 印字位置
            ctlOverLay_S_PrintPos.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.Position)

            '左右 スタンプ印字
            If (myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.IsEnable = False) Then
                ' Same handling for the stamp's horizontal adjustment. The stamp enable helper
                ' reads this control through GetValue.
                ctlOverLay_S_SetAdjustLR.SetData(Convert.ToString(False))
            Else
                ctlOverLay_S_SetAdjustLR.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction)
            End If

            ctlOverLay_S_AmountAdjustLR.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value)

            ' 上下 スタンプ印字 上下調整方向
            If (myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.IsEnable = False) Then
                ' Same handling for the stamp's vertical adjustment.
                ctlOverLay_S_SetAdjustTB.SetData(Convert.ToString(False))
            Else
                ctlOverLay_S_SetAdjustTB.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction)
            End If
            ctlOverLay_S_AmountAdjustTB.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value)

            'ヘッダー/フッター
            ctlHeaderFooter.SetData(myEditProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.IsEnable, myEditProgramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.HeaderFooterID)

            ' Runs after every control holds its loaded value and before any enable state is set
            ' below.
            Call InitForm()

            'スキャン設定の有効無効
            rdoEntryOn_Acs.Checked = myEditProgramKey.IsEnableScanSetting
            rdoEntryFalse_Acs.Checked = Not myEditProgramKey.IsEnableScanSetting
            'スキャン設定の有効無効
            Call SetEnableSetting(myEditProgramKey.IsEnableScanSetting)

            'PDF/Acro
            If ((myEditProgramKey.ScanConfiguration.FileFormat = "Pdf") OrElse
                (myEditProgramKey.ScanConfiguration.FileFormat = "CompactPdf")) Then
                ' PDF encryption controls are enabled only when the file format is "Pdf" or
                ' "CompactPdf" and scan settings are on. Every other case disables them.
                If (myEditProgramKey.IsEnableScanSetting = True) Then
                    Call SetControlEnablePdfEncrypt(True)
                Else
                    Call SetControlEnablePdfEncrypt(False)
                End If
            Else
                Call SetControlEnablePdfEncrypt(False)
            End If

            ' Enable states come from the stored enable flags of the date, page and stamp
            ' overlays, not from the control values loaded above.
            Call SetControlEnablePrintOverLay_Date(myEditProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.IsEnable)
            Call SetControlEnablePrintOverLay_Page(myEditProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.IsEnable)
            Call SetControlEnablePrintOverLay_Stamp(myEditProgramKey.PrintConfiguration.TextPrintInfo.Stamp.IsEnable)

            'ヘッダーフッターの使用・不使用によるコントロール使用の切替処理。
            'TrueならEBP-PSからヘッダーフッター登録可能（初期状態：コントロール使用可）
            'Falseならヘッダーフッター登録不可　（初期状態：コントロール使用不可）
            If CProgramKey.ChkEntryHeaderFooterStamp(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.HeaderFooterInf) Then
                ' Header/footer controls are enabled only when the device's permanent admin
                ' setting allows header/footer entries.
                Call SetEnablePrintOverLayHeaderFooter(True)
            Else
                Call SetEnablePrintOverLayHeaderFooter(False)
            End If

            ' ドキュメントとして検索可能なPDF
            Call SetControlEnablectlSearchablepdf_Searchablepdf()
            ' Searchable PDF and outline PDF enable states are set after the file format is
            ' loaded, since both follow from the loaded settings.
            Call SetControlEnablectlSearchablepdf_OutlinePdf()

            ' PDF/Aコントロール
            Call SetControlEnablectl_Pdf_A()

            ' ページのWEB表示
            Call SetControlEnablectl_LinearizedPdf()

            ' Microsoft Officeファイル形式コントロール
            Call SetControlEnablectl_OfficeOpenXml()

            ' Called last, after every value and enable state has been set.
            Call Me.AddHandlerProcess()

        End Sub

        ''' <summary>
        ''' プログラムデータオブジェクトの初期インスタンス時設定("0")にする項目
        ''' </summary>
        ''' <param name="objEditProgramKey"></param>
        ''' <remarks></remarks>
        Private Sub InitObject(ByVal objEditProgramKey As DataObjectV719.Device.Address.CProgramKey)
            'スキャン設定の状態一覧に表示しない設定項目は直接インスタンス時の設定値にする。

            '自動カラー
            objEditProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo = myOriginalProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo
            ' The colour mode is copied together with the auto flag, so the pair stays consistent
            ' with the original key.
            objEditProgramKey.JobCommonConfiguration.ColorInfo.Mode = myOriginalProgramKey.JobCommonConfiguration.ColorInfo.Mode

            '濃度
            objEditProgramKey.JobCommonConfiguration.ImageAdjust.Density = myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.Density
            ' The auto-exposure flag is restored together with density, since both belong to
            ' ImageAdjust.
            objEditProgramKey.JobCommonConfiguration.ImageAdjust.IsAutoExpo = myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.IsAutoExpo

            '地汚れレベル
            objEditProgramKey.JobCommonConfiguration.ImageAdjust.BackGroundDensity = myOriginalProgramKey.JobCommonConfiguration.ImageAdjust.BackGroundDensity

            '書式
            objEditProgramKey.ScanConfiguration.FileFormat = myOriginalProgramKey.ScanConfiguration.FileFormat

            '原稿サイズ
            objEditProgramKey.ScanConfiguration.OriginalImage.Type = myOriginalProgramKey.ScanConfiguration.OriginalImage.Type
            ' X and Y are copied one at a time, so only the dimensions of OriginalSize are reset.
            ' The rest of the passed object's OriginalSize is left as edited.
            objEditProgramKey.ScanConfiguration.OriginalSize.Dimension.X = myOriginalProgramKey.ScanConfiguration.OriginalSize.Dimension.X
            objEditProgramKey.ScanConfiguration.OriginalSize.Dimension.Y = myOriginalProgramKey.ScanConfiguration.OriginalSize.Dimension.Y

            ' 読み取り解像度
            objEditProgramKey.ScanConfiguration.Resolution.Type = myOriginalProgramKey.ScanConfiguration.Resolution.Type

            ' ファイル形式
            objEditProgramKey.ScanConfiguration.FileFormat = myOriginalProgramKey.ScanConfiguration.FileFormat

            '枠消し
            objEditProgramKey.ScanConfiguration.OriginalErase.FrameErase = myOriginalProgramKey.ScanConfiguration.OriginalErase.FrameErase
        End Sub

#End Region ' SubRoutine

    End Class
End Namespace
