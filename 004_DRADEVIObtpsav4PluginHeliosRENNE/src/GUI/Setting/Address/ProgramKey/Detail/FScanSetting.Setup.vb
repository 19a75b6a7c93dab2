' Builds and runs the scan-setting dialog for a program key. myInit stores the parameter and
' device info, styles and positions the form, gives every setting control its tooltip and
' defaults, and prepares a five-column settings list. InitForm then fills that list section by
' section, adding a row only for features that the device and the edited key's send mode allow.
' The SetControlEnable methods keep each control and its list row in step: most combine the file
' format chosen in ctlFileFormat with device function bits and pass the result to
' SetEnableListItem. The overlay methods pass the enable state down from a master flag, through
' each group's check box, to the amount-adjust drop-downs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common


Namespace GUI.Setting.Address.ProgramKey.Detail
    Partial Public Class FScanSetting
        Inherits Form

#Region "Property"

        ''' <summary>
        ''' Working copy that the list-building methods read for send mode and target model. It must
        ''' be assigned before InitForm runs, because DispBasicSetting uses it without a null check.
        ''' </summary>
        Public Property EditProgramKey() As CProgramKey
            Get
                Return myEditProgramKey
            End Get
            Set(ByVal value As CProgramKey)
                myEditProgramKey = value
            End Set
        End Property

        ''' <summary>
        ''' Second program key held beside the edited one; the accessor only stores and returns the
        ''' backing field, with no copying or validation.
        ''' </summary>
        Public Property OriginalProgramKey() As CProgramKey
            Get
                Return myOriginalProgramKey
            End Get
            Set(ByVal value As CProgramKey)
                myOriginalProgramKey = value
            End Set
        End Property

#End Region ' Property

#Region "Method"

#Region "init"

        ''' <summary>
        ''' The parameter and device fields are stored first because the message box title, the help
        ''' folder path and most InitControl calls below read them. InitListView adds columns each
        ''' time it runs, so this sequence is meant to run once per form instance; running it again
        ''' would add a second set of five columns.
        ''' </summary>
        Private Sub myInit(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
            myParameterInfo = _ParameterInfo
            myDeviceInfo = _DeviceInfo
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
            'アウトライン変更
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ttpComSetting, hlpComSetting, myParameterInfo.HelpFolderPath, True, False, True)
            '基底画面位置
            CFormUtility.SetFormPosition(_Parent, Me)
            ' Order here: controls get their tooltips and defaults first, then AllInitialize runs,
            ' then the list columns are sized from the list's current width, and last the
            ' combination-error list is hidden until it is needed.
            InitControl()
            AllInitialize()
            InitListView(SCROLLBAR_WIDTH)
            VisibleCombinationErrorList(False)
        End Sub

        ''' <summary>
        ''' Gives each setting control the shared tooltip and, where needed, its default from
        ''' DefAddress_ProgramKey, the parameter info, the device's unit type and a numeric type.
        ''' Controls that take a default read the matching path under ScanConfiguration or
        ''' PrintConfiguration.
        ''' </summary>
        Private Sub InitControl()
            ' Access Rights is a Toggle Radio button
            CRadioButton.InitControl(rdoEntryOn_Acs, ttpComSetting)
            CRadioButton.InitControl(rdoEntryFalse_Acs, ttpComSetting)

            ctlResolution.InitControl(ttpComSetting)
            ctlFaxResolution.InitControl(ttpComSetting)
            ' The selected value of the file format control is what the SetControlEnablectl
            ' methods compare against strings such as Pdf and CompactPdf.
            ctlFileFormat.InitControl(DefAddress_ProgramKey, ttpComSetting, myParameterInfo)
            ctlSearchablepdf.InitControl(DefAddress_ProgramKey, ttpComSetting, myParameterInfo)
            ctlPdf_A.InitControl(ttpComSetting)
            ctlLinearizedPdf.InitControl(ttpComSetting)
            ctlOfficeOpenXml.InitControl(DefAddress_ProgramKey, ttpComSetting, myParameterInfo)
            ctlDuplexMode.InitControl(ttpComSetting, myParameterInfo)
            ctlOriginalImage.InitControl(ttpComSetting)
            ctlAutoColor.InitControl(ttpComSetting)
            ctlDensity.InitControl(ttpComSetting)
            ctlBackDensity.InitControl(ttpComSetting)
            ctlBrightness.InitControl(ttpComSetting)
            ' The size control takes no tooltip. It gets the original-size default, the device
            ' unit type, a numeric type and whether the device is an A4 model.
            ctlSize.InitControl(DefAddress_ProgramKey.ScanConfiguration.OriginalSize, myDeviceInfo.DeviceData.WhatIsMyUnitType,
                                    Device.Common.CEnumDefine.NumericType.Numeric_unSigned46, myDeviceInfo.IsA4Device)

            ctlOrientation.InitControl(myParameterInfo)
            ctlFillImage.InitControl(ttpComSetting)
            ctlBindDirection.InitControl(ttpComSetting, myParameterInfo)
            ctlSpecial.InitControl(ttpComSetting)
            ctlThick.InitControl(ttpComSetting)
            ctlBookCopy.InitControl(DefAddress_ProgramKey.ScanConfiguration.OriginalErase, ttpComSetting, myParameterInfo, myDeviceInfo.DeviceData.WhatIsMyUnitType, Device.Common.CEnumDefine.NumericType.Numeric_unSigned02)
            ctlWhitePaperRemoval.InitControl(ttpComSetting)
            ctlPageCopy.InitControl(ttpComSetting, myParameterInfo)

            ctlZoom.InitControl(DefAddress_ProgramKey.ScanConfiguration.Zoom, ttpComSetting)
            ctlDividedReading.InitControl(ttpComSetting)
            ctlNegPosReverse.InitControl(ttpComSetting)
            ctlNoImageAreaErase.InitControl(ttpComSetting)
            ' Shares the OriginalErase default with ctlBookCopy but uses a different numeric type
            ' and takes no tooltip.
            ctlErase.InitControl(DefAddress_ProgramKey.ScanConfiguration.OriginalErase, myDeviceInfo.DeviceData.WhatIsMyUnitType, Device.Common.CEnumDefine.NumericType.Numeric_unSigned00)
            ctlStamp.InitControl(ttpComSetting)
            ctlStampComposit.InitControl(ttpComSetting)
            ctlOverLay_D.InitControl(ttpComSetting)
            ctlOverLay_D_DateFormat.InitControl(ttpComSetting)
            ctlOverLay_D_TimeFormat.InitControl(ttpComSetting)
            ctlOverLay_D_PrintPage.InitControl(ttpComSetting)
            ctlOverLay_D_Color.InitControl(ttpComSetting)
            ctlOverLay_D_FontSize.InitControl(ttpComSetting)
            ctlOverLay_D_FontType.InitControl(ttpComSetting)
            ctlOverLay_D_PrintPos.InitControl(ttpComSetting)
            ctlOverLay_D_SetAdjustLR.InitControl(ttpComSetting)
            ctlOverLay_D_SetAdjustTB.InitControl(ttpComSetting)
            ' Each amount-adjust control takes its own horizontal or vertical default, a resource
            ' key naming its display item, the unit type and a signed numeric type. The same
            ' pattern repeats for the page and stamp groups below.
            ctlOverLay_D_AmountAdjustLR.InitControl(DefAddress_ProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value, "ctlOverLay_D_AmountAdjustLR_DispItem",
                                                    myDeviceInfo.DeviceData.WhatIsMyUnitType, Device.Common.CEnumDefine.NumericType.Numeric_signed14)
            ctlOverLay_D_AmountAdjustTB.InitControl(DefAddress_ProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value, "ctlOverLay_D_AmountAdjustTB_DispItem",
                                                    myDeviceInfo.DeviceData.WhatIsMyUnitType, Device.Common.CEnumDefine.NumericType.Numeric_signed14)
            ctlOverLay_P.InitControl(ttpComSetting)
            ' Start page and start chapter accept digits only. The supplement label inside each
            ' text box is then overwritten with resource text; this comes after InitControl, so
            ' the resource text is what stays on the label.
            ctlOverLay_P_StartPage.InitControl(DefAddress_ProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.StartPage, PsaInputText.ControlType.OnlyNumericJustDigit, lblTitle, ttpComSetting)
            'ver4.0.0.10 not support Swift start
            ctlOverLay_P_StartPage.txtData.lblSupplement.Text = GetResource("GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlOverLay_P_StartPage.txtData.lblSupplement")
            'ver4.0.0.10 not support Swift end
            ctlOverLay_P_StartChapter.InitControl(DefAddress_ProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.StartChapter, PsaInputText.ControlType.OnlyNumericJustDigit, lblTitle, ttpComSetting)
            'ver4.0.0.10 not support Swift start
            ctlOverLay_P_StartChapter.txtData.lblSupplement.Text = GetResource("GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlOverLay_P_StartChapter.txtData.lblSupplement")
            'ver4.0.0.10 not support Swift end
            ctlOverLay_P_PageKind.InitControl(ttpComSetting)
            ctlOverLay_P_Color.InitControl(ttpComSetting)
            ctlOverLay_P_FontSize.InitControl(ttpComSetting)
            ctlOverLay_P_FontType.InitControl(ttpComSetting)
            ctlOverLay_P_PrintPos.InitControl(ttpComSetting)
            ctlOverLay_P_SetAdjustLR.InitControl(ttpComSetting)
            ctlOverLay_P_SetAdjustTB.InitControl(ttpComSetting)
            ctlOverLay_P_AmountAdjustLR.InitControl(DefAddress_ProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value, "ctlOverLay_P_AmountAdjustLR_DispItem",
                                                    myDeviceInfo.DeviceData.WhatIsMyUnitType, Device.Common.CEnumDefine.NumericType.Numeric_signed14)
            ctlOverLay_P_AmountAdjustTB.InitControl(DefAddress_ProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value, "ctlOverLay_P_AmountAdjustTB_DispItem",
                                                   myDeviceInfo.DeviceData.WhatIsMyUnitType, Device.Common.CEnumDefine.NumericType.Numeric_signed14)
            ctlOverLay_S.InitControl(ttpComSetting)
            ctlOverLay_S_StampType.InitControl(ttpComSetting)
            ctlOverLay_S_Color.InitControl(ttpComSetting)
            ctlOverLay_S_PrintPage.InitControl(ttpComSetting)
            ctlOverLay_S_FontSize.InitControl(ttpComSetting)
            ctlOverLay_S_PrintPos.InitControl(ttpComSetting)
            ctlOverLay_S_SetAdjustLR.InitControl(ttpComSetting)
            ctlOverLay_S_SetAdjustTB.InitControl(ttpComSetting)
            ctlOverLay_S_AmountAdjustLR.InitControl(DefAddress_ProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value, "ctlOverLay_S_AmountAdjustLR_DispItem",
                                                    myDeviceInfo.DeviceData.WhatIsMyUnitType, Device.Common.CEnumDefine.NumericType.Numeric_signed14)
            ctlOverLay_S_AmountAdjustTB.InitControl(DefAddress_ProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value, "ctlOverLay_S_AmountAdjustTB_DispItem",
                                                    myDeviceInfo.DeviceData.WhatIsMyUnitType, Device.Common.CEnumDefine.NumericType.Numeric_signed14)
            ' Unlike the other overlay controls here, the header/footer control also gets the
            ' device info.
            ctlHeaderFooter.InitControl(ttpComSetting, myParameterInfo, myDeviceInfo)
            ctlOverLay_S_TypeSelect.InitControl(ttpComSetting)
            ctlOverLay_S_StampTypeUser.InitControl(ttpComSetting)
            ctlSignatureSetting.InitControl(ttpComSetting)


        End Sub

        ''' <summary>
        ''' Sizes the columns from the usable width, which is the list width minus the scroll bar.
        ''' Status and subject take 10% each, item 15% and value 30%; the result column takes
        ''' whatever is left, so rounding never leaves a gap. Example: width 600 with scroll bar 17
        ''' gives 583; the first four round to 58, 58, 87 and 175, so result gets 583 - 378 = 205.
        ''' </summary>
        Sub InitListView(ByVal intScrollBarWidth As Integer)
            ' Although named like an integer, this is a Double, so each percentage product keeps
            ' its fraction until it is rounded on assignment to an Integer.
            Dim intWidth As Double
            intWidth = lstSetting.Width - intScrollBarWidth
            '項目幅の設定
            Dim intColumnStatusWidth As Integer = intWidth * 0.1
            Dim intColumnIconWidth As Integer = intWidth * 0.1
            Dim intColumnItemWidth As Integer = intWidth * 0.15
            Dim intColumnValueWidth As Integer = intWidth * 0.3
            Dim intColumnResultWidth As Integer = CInt(intWidth) - (intColumnStatusWidth + intColumnIconWidth + intColumnItemWidth + intColumnValueWidth)

            ' BeginUpdate and EndUpdate bracket all the property and column changes so the list
            ' redraws once rather than after each change.
            lstSetting.BeginUpdate()
            '動作モード
            lstSetting.View = View.Details
            '１ラインのみ選択
            lstSetting.MultiSelect = False
            'グリッドの表示
            lstSetting.GridLines = True
            'チェックボックス表示を外す
            lstSetting.CheckBoxes = False
            '選択時にハイライトさせない
            lstSetting.HideSelection = False
            'ヘッダースタイル
            lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
            ' FullRowSelect highlights the whole row on selection, and because HideSelection is
            ' off above, the highlight stays visible when the list loses focus.
            lstSetting.FullRowSelect = True
            lstSetting.HoverSelection = False
            ' Columns are added in a fixed order of status, subject, item, value and result, and
            ' each header text comes from the resource table.
            lstSetting.Columns.Add(GetResource("ColumnName_Status"), intColumnStatusWidth, HorizontalAlignment.Left)
            'アイコン項目
            lstSetting.Columns.Add(GetResource("ColumnName_Subject"), intColumnIconWidth, HorizontalAlignment.Left)
            ' Ver4.1.2.1 
            lstSetting.Columns.Add(GetResource("ColumnName_Item"), intColumnItemWidth, HorizontalAlignment.Left)
            lstSetting.Columns.Add(GetResource("ColumnName_Value"), intColumnValueWidth, HorizontalAlignment.Left)
            lstSetting.Columns.Add(GetResource("ColumnName_Result"), intColumnResultWidth, HorizontalAlignment.Left)

            lstSetting.EndUpdate()

        End Sub

        ''' <summary>
        ''' Thin wrapper so every label lookup in this form goes through CResource using the full
        ''' key string.
        ''' </summary>
        Private Function GetResource(ByVal strResource As String) As String
            Return CResource.GetResource(strResource)
        End Function

        ''' <summary>
        ''' Resets the list index field to zero before the section methods run, so rebuilding starts
        ''' from the first position; sections are added in the order they are called here.
        ''' </summary>
        Private Sub InitForm()
            myListIndex = 0

            DispBasicSetting()
            DispOriginalSetting()
            DispOtherSetting()
            DispSOVLDateSetting()
            DispSOVLPageSetting()
            DispSOVLStampSetting()
            DispHeaderFooterSetting()
        End Sub

        Private Sub DispHeaderFooterSetting()
            ' The same resource string serves as both the section title and the label of the
            ' single row.
            Dim strBox As String = GetResource("ColumnName_CHeaderFooterStampEnable")
            CreateViewSubItem(strBox, GetResource("ColumnName_CHeaderFooterStampEnable"), CConst.TypeProgramKey.ctlHeaderFooter)
        End Sub

        'BugNo.GF-0133 2014/09/08 start
        Private Function IsAdminEmailMatch() As Boolean
            ' Returns True as soon as any external certificate's subject email equals the device
            ' admin address; an empty certificate list gives False. String.Equals is an ordinal,
            ' case-sensitive comparison, so addresses that differ only in letter case do not
            ' match.
            Dim isAdmin As Boolean = False
            For i As Integer = 0 To myDeviceInfo.AdminDeviceInfo.ExternalCertificateInfoList.Count - 1
                If myDeviceInfo.AdminDeviceInfo.ExternalCertificateInfoList(CType(i, Integer)).SubjectEmailAddress.Equals(myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Admin.Address) Then
                    isAdmin = True
                    Exit For
                End If
            Next

            Return isAdmin
        End Function
        'BugNo.GF-0133 2014/09/08 end


#End Region

#Region "リスト表示 "

        '基本設定
        Private Sub DispBasicSetting()
            ' Rows are added under the basic-settings title. Several rows use the same test, which
            ' reduces to: send mode is not File, or the device has a hard disk. Example: File mode
            ' without a disk drops the resolution, duplex, original image, back density and size
            ' rows, while the file format and PDF rows still appear.
            Dim strBox As String = GetResource("ColumnTitleName_Basic")
            If Not (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File) Or _
                (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                CreateViewSubItem(strBox, GetResource("ColumnName_Resolution"), CConst.TypeProgramKey.ctlResolution)
            End If
            ' Fax resolution needs the fax function and no prefix/suffix system connection; both
            ' are device settings and do not depend on the program key.
            If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax AndAlso Not myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix Then
                CreateViewSubItem(strBox, GetResource("ColumnName_FaxResolution"), CConst.TypeProgramKey.ctlFaxResolution)

            End If
            ' File format and the PDF option rows are always added; their enabled state is set
            ' afterwards by the SetControlEnablectl methods from the chosen format.
            CreateViewSubItem(strBox, GetResource("ColumnName_FileFormat"), CConst.TypeProgramKey.ctlFileFormat)
            CreateViewSubItem(strBox, GetResource("ColumnName_Searchablepdf"), CConst.TypeProgramKey.ctlSearchablepdf)
            CreateViewSubItem(strBox, GetResource("ColumnName_Pdf_A"), CConst.TypeProgramKey.ctlPdf_A)
            CreateViewSubItem(strBox, GetResource("ColumnName_LinearizedPdf"), CConst.TypeProgramKey.ctlLinearizedPdf)
            'BugNo.GF-0133 2014/09/08 start
            If IsAdminEmailMatch() Then
                ' The signature row is added only when IsAdminEmailMatch finds the admin address
                ' among the external certificates.
                CreateViewSubItem(strBox, GetResource("ColumnName_SignatureSetting"), CConst.TypeProgramKey.ctlSignatureSetting)
            End If
            'BugNo.GF-0133 2014/09/08 end
            CreateViewSubItem(strBox, GetResource("ColumnName_PdfMergeTypeSetting"), CConst.TypeProgramKey.ctlStampComposit)
            CreateViewSubItem(strBox, GetResource("ColumnName_OfficeOpenXml"), CConst.TypeProgramKey.ctlOfficeOpenXml)
            If Not (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File) Or _
                (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                CreateViewSubItem(strBox, GetResource("ColumnName_Duplex"), CConst.TypeProgramKey.ctlDuplexMode)
            End If
            If Not (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File) Or _
                (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                CreateViewSubItem(strBox, GetResource("ColumnName_OriginalImage"), CConst.TypeProgramKey.ctlOriginalImage)
            End If
            CreateViewSubItem(strBox, GetResource("ColumnName_AutoColor"), CConst.TypeProgramKey.ctlAutoColor)

            '#2838 濃度 start
            Select Case myEditProgramKey.WhatIsMySendMode
                ' For WebDav, Live and DPF, the density row appears only on the Standard target
                ' model; every other send mode always gets it. Example: Live with a non-Standard
                ' model shows no density row.
                Case Device.Common.CEnumDefine.SendModeType.WebDav, Device.Common.CEnumDefine.SendModeType.Live, Device.Common.CEnumDefine.SendModeType.DPF
                    If myEditProgramKey.WhatIsMyTargetModel = Device.Common.CEnumDefine.TargetModelType.Standard Then
                        CreateViewSubItem(strBox, GetResource("ColumnName_Density"), CConst.TypeProgramKey.ctlDensity)
                    End If

                Case Else
                    CreateViewSubItem(strBox, GetResource("ColumnName_Density"), CConst.TypeProgramKey.ctlDensity)

            End Select
            '#2838 濃度 end

            If Not (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File) Or _
                    (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                CreateViewSubItem(strBox, GetResource("ColumnName_BackDensity"), CConst.TypeProgramKey.ctlBackDensity)
            End If
            If Not (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File) Or _
                (myEditProgramKey.WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.File And myDeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist) Then
                CreateViewSubItem(strBox, GetResource("ColumnName_Size"), CConst.TypeProgramKey.ctlSize)
            End If

        End Sub

        '#4688 Jira 2177
        ''' <summary>
        ''' Enable or Disable Encrypt PDF
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetControlEnablePdfEncrypt(ByVal blnEnable As Boolean)

            ' The control is enabled and its list row recoloured through SetEnableListItem, which
            ' finds the row by the control's Name. The row added for ctlStampComposit carries the
            ' PDF merge-type label.
            ctlStampComposit.Enabled = blnEnable

            'Set Display color of list item
            SetEnableListItem(blnEnable, ctlStampComposit.Name)

        End Sub


        '#4685 Jira 2178
        ''' <summary>
        ''' JIRA4685 Support overlay print copy
        ''' </summary>
        ''' <type>new</type>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetAllEnablePrintOverLay(ByVal blnEnable As Boolean)

            'JIRA4685 Support overlay print copy
            SetControlEnablePrintOverLay_Date((blnEnable AndAlso ctlOverLay_D.chkData_Acs.Checked))
            ' Each group is enabled only when the master flag is on and the group's own check box
            ' is ticked; a False master flag disables all three groups whatever the boxes show.
            SetControlEnablePrintOverLay_Page((blnEnable AndAlso ctlOverLay_P.chkData_Acs.Checked))
            SetControlEnablePrintOverLay_Stamp((blnEnable AndAlso ctlOverLay_S.chkData_Acs.Checked))

        End Sub

        '#4703 Jira 2179
        ''' <summary>
        ''' set enable header&footer
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetEnablePrintOverLayHeaderFooter(ByVal blnEnable As Boolean)
            ' Same pattern as SetControlEnablePdfEncrypt: the control and its list row are toggled
            ' together here, so both get the same value.
            ctlHeaderFooter.Enabled = blnEnable

            'Set Display color of list item
            SetEnableListItem(blnEnable, ctlHeaderFooter.Name)

        End Sub


        Private Sub SetControlEnablectlSearchablepdf_Searchablepdf()

            ' Computed once and passed to every branch, so the third argument depends only on
            ' device settings, not on the chosen format.
            Dim blnHideCtrlkey As Boolean = isEnableSearchablePdfFileNameCreate()

            ' The options are offered only for Pdf or CompactPdf, with the searchable-PDF function
            ' bit on and at least one searchable-PDF language configured. CompactPdf passes False
            ' as the second argument and Pdf passes True. Example: Pdf with no languages falls to
            ' the Else branch with False, False.
            If (((System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "Pdf") OrElse (System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "CompactPdf")) And Me.myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsSEARCHABLE_PDF) And (Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SearchablePdfLanguageList.Count > 0) Then
                If (System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "CompactPdf") Then
                    Me.ctlSearchablepdf.SetCtlSearchablepdfEnable(True, False, blnHideCtrlkey)
                Else
                    Me.ctlSearchablepdf.SetCtlSearchablepdfEnable(True, True, blnHideCtrlkey)
                End If

            Else
                Me.ctlSearchablepdf.SetCtlSearchablepdfEnable(False, False, blnHideCtrlkey)
            End If

            ' The row and the detail label stay enabled while either the searchable or the outline
            ' check box is enabled; only when both are disabled are they greyed out. This reads
            ' the check boxes' current state, so it also reflects changes made by
            ' SetControlEnablectlSearchablepdf_OutlinePdf.
            If Not Me.ctlSearchablepdf.chkSearchablepdf.Enabled And Not Me.ctlSearchablepdf.chkOutlinePdf.Enabled Then
                Me.SetEnableListItem(False, Me.ctlSearchablepdf.Name)
                Me.ctlSearchablepdf.lblDetail.Enabled = False
            Else
                Me.SetEnableListItem(True, Me.ctlSearchablepdf.Name)
                Me.ctlSearchablepdf.lblDetail.Enabled = True
            End If

        End Sub

        'ver4.0.0.10 not support Swift start
        Private Function isEnableSearchablePdfFileNameCreate() As Boolean
            ' Returns False when the searchable-PDF function bit is off or the image-log send mode
            ' type 2 flag is set in the security settings, and True otherwise.
            If Not myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsSEARCHABLE_PDF Then
                Return False
            End If
            'ver4.0.0.10 Because modes beyondLv 0.8Ga may be set from the device panel, so fix
            If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsImageLogSendModeType2 Then
                Return False
            End If
            'ver4.0.0.10 end
            Return True
        End Function
        'ver4.0.0.10 not support Swift end


        Private Sub SetControlEnablectlSearchablepdf_OutlinePdf()
            ' Outline PDF is enabled for CompactPdf only, and unlike the searchable option above
            ' it checks no device function.
            If System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "CompactPdf" Then
                Me.ctlSearchablepdf.SetCtlOutlinePdfEnable(True)
            Else
                Me.ctlSearchablepdf.SetCtlOutlinePdfEnable(False)
            End If
            ' Same both-disabled rule as the searchable method, so whichever of the two runs last
            ' recomputes the row from both check boxes.
            If (Not Me.ctlSearchablepdf.chkSearchablepdf.Enabled And Not Me.ctlSearchablepdf.chkOutlinePdf.Enabled) Then
                Me.SetEnableListItem(False, Me.ctlSearchablepdf.Name)
                Me.ctlSearchablepdf.lblDetail.Enabled = False
            Else
                Me.SetEnableListItem(True, Me.ctlSearchablepdf.Name)
                Me.ctlSearchablepdf.lblDetail.Enabled = True
            End If
        End Sub

        Private Sub SetControlEnablectl_Pdf_A()


            ' PDF/A needs the device function bit and a Pdf or CompactPdf format. Each branch sets
            ' the control and its list row to the same value.
            If Me.myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsPdf_A Then
                If (System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "CompactPdf") OrElse (System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "Pdf") Then
                    Me.ctlPdf_A.Enabled = True
                    Me.SetEnableListItem(True, Me.ctlPdf_A.Name)
                Else
                    Me.ctlPdf_A.Enabled = False
                    Me.SetEnableListItem(False, Me.ctlPdf_A.Name)
                End If
            Else
                Me.ctlPdf_A.Enabled = False
                'Ver4.0.0.6 
                Me.SetEnableListItem(False, Me.ctlPdf_A.Name)
            End If

        End Sub

        '#3943  添付３　PDF/A への対応  
        Private Sub SetControlEnablectl_LinearizedPdf()

            ' Linearized PDF follows the same rule as PDF/A, using its own function bit.
            If Me.myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsLinearized_Pdf Then
                If (System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "CompactPdf") OrElse (System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "Pdf") Then

                    Me.ctlLinearizedPdf.Enabled = True
                    Me.SetEnableListItem(True, Me.ctlLinearizedPdf.Name)

                Else
                    Me.ctlLinearizedPdf.Enabled = False
                    Me.SetEnableListItem(False, Me.ctlLinearizedPdf.Name)
                End If
            Else
                Me.ctlLinearizedPdf.Enabled = False
                Me.SetEnableListItem(False, Me.ctlLinearizedPdf.Name)
            End If


            'BugNo.GF-0133 2014/09/05 start
            If System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "CompactPdf" OrElse System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "Pdf" Then

                ' Signature setting depends on the format alone: Pdf or CompactPdf enables it and
                ' any other format disables it, with no function bit checked.
                Me.ctlSignatureSetting.Enabled = True
                Me.SetEnableListItem(True, Me.ctlSignatureSetting.Name)

            Else

                ' ver4_0_0_9 bug-0056
                Me.ctlSignatureSetting.Enabled = False
                Me.SetEnableListItem(False, Me.ctlSignatureSetting.Name)
            End If
            'BugNo.GF-0133 2014/09/05 end

        End Sub
        '#3943  添付３　PDF/A への対応  

        Private Sub SetControlEnablectl_OfficeOpenXml()
            ' Enabled only for OfficeOpenXml, Docx or Xlsx, when at least one searchable-PDF
            ' language exists and the OCR function bit is on. Because this uses Or and And rather
            ' than OrElse and AndAlso, all three format comparisons are evaluated.
            If ((System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "OfficeOpenXml") Or _
                (System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "Docx") Or _
                (System.Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue) = "Xlsx")) And _
                (Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SearchablePdfLanguageList.Count > 0) _
                And Me.myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsOcr Then
                Me.ctlOfficeOpenXml.Enabled = True
                Me.SetEnableListItem(True, Me.ctlOfficeOpenXml.Name)
            Else
                Me.ctlOfficeOpenXml.Enabled = False
                Me.SetEnableListItem(False, Me.ctlOfficeOpenXml.Name)
            End If

            ' The selected format string is passed to the control on every call, whatever the
            ' enabled result, and SetSearchablepdPdfEnable runs afterwards so it sees the format
            ' just assigned.
            ctlOfficeOpenXml.FileFormat = Convert.ToString(Me.ctlFileFormat.cmbData.SelectedValue)
            ctlOfficeOpenXml.SetSearchablepdPdfEnable()

        End Sub

        '#4685 Jira 2178
        ''' <summary>
        ''' JIRA4685 Support overlay print copy
        ''' </summary>
        ''' <type>new</type>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetControlEnablePrintOverLay_Date(ByVal blnEnable As Boolean)

            ' Every date-overlay sub-control except the two amount-adjust drop-downs takes
            ' blnEnable directly; the drop-downs are handled at the end with extra conditions.
            Me.ctlOverLay_D_DateFormat.Enabled = blnEnable
            Me.ctlOverLay_D_TimeFormat.Enabled = blnEnable
            Me.ctlOverLay_D_PrintPage.Enabled = blnEnable
            Me.ctlOverLay_D_Color.Enabled = blnEnable
            Me.ctlOverLay_D_FontSize.Enabled = blnEnable
            Me.ctlOverLay_D_FontType.Enabled = blnEnable
            Me.ctlOverLay_D_PrintPos.Enabled = blnEnable
            Me.ctlOverLay_D_SetAdjustLR.Enabled = blnEnable
            Me.ctlOverLay_D_SetAdjustTB.Enabled = blnEnable

            'Set Display color of list item
            Me.SetEnablePrintOverLayListItem(blnEnable, ctlOverLay_D.Name + "_")


            'SetEnabled DropDownList
            SetControlEnable4AmountAdjust((ctlOverLay_D_SetAdjustLR.GetValue <> CStr(False) AndAlso rdoEntryOn_Acs.Checked) And blnEnable, _
                                          CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustLR)
            ' A drop-down is enabled only when its set-adjust value is not the string "False"
            ' (CStr(False)), rdoEntryOn_Acs is checked and blnEnable is True. Example: set-adjust
            ' "True", radio on and group enabled gives True; if any one of these fails the result
            ' is False.
            SetControlEnable4AmountAdjust((ctlOverLay_D_SetAdjustTB.GetValue <> CStr(False) AndAlso rdoEntryOn_Acs.Checked) And blnEnable, _
                                          CConst.TypeProgramKey.ctlOverLay_D_AmountAdjustTB)

        End Sub

        '#4685 Jira 2178
        ''' <summary>
        ''' JIRA4685 Support overlay print copy
        ''' </summary>
        ''' <type>new</type>
        ''' <param name="blnEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetControlEnablePrintOverLay_Page(ByVal blnEnable As Boolean)

            ' Mirror of the date method for the page group. Start page, start chapter, page kind
            ' and the formatting controls follow blnEnable, then come the rows matched by the
            ' group name plus an underscore, then the two amount-adjust drop-downs.
            Me.ctlOverLay_P_StartPage.Enabled = blnEnable
            Me.ctlOverLay_P_StartChapter.Enabled = blnEnable
            Me.ctlOverLay_P_PageKind.Enabled = blnEnable
            Me.ctlOverLay_P_Color.Enabled = blnEnable
            Me.ctlOverLay_P_FontSize.Enabled = blnEnable
            Me.ctlOverLay_P_FontType.Enabled = blnEnable
            Me.ctlOverLay_P_PrintPos.Enabled = blnEnable
            Me.ctlOverLay_P_SetAdjustLR.Enabled = blnEnable
            Me.ctlOverLay_P_SetAdjustTB.Enabled = blnEnable

            'Set Display color of list item
            Me.SetEnablePrintOverLayListItem(blnEnable, ctlOverLay_P.Name + "_")


            'SetEnabled DropDownList
            SetControlEnable4AmountAdjust((ctlOverLay_P_SetAdjustLR.GetValue <> CStr(False) AndAlso rdoEntryOn_Acs.Checked) And blnEnable, _
                                          CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustLR)
            ' Same three-part test as for the date group, so turning the access-rights radio off
            ' keeps both page amount-adjust drop-downs disabled even when the group is on.
            SetControlEnable4AmountAdjust((ctlOverLay_P_SetAdjustTB.GetValue <> CStr(False) AndAlso rdoEntryOn_Acs.Checked) And blnEnable, _
                                          CConst.TypeProgramKey.ctlOverLay_P_AmountAdjustTB)

        End Sub

#End Region  'リスト表示

#End Region '#Method

    End Class
End Namespace
