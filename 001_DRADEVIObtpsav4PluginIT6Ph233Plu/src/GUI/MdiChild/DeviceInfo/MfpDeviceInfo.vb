' Shows one device's details in three list views: basic registration data, last-access times for
' the address, admin and auth setting functions, and the device's current status. The constructor
' passes the data objects to the base view, builds the designer controls, then calls myInit to
' style the lists and set their columns from m_ParameterInfo. The Load event runs updateDisplay,
' which fills the lists from m_DeviceManagementInfo and m_DeviceInfo. Because updateDisplay only
' appends rows, Refrash clears all three lists before calling it again. The status group is hidden
' for local-file management, or when any of the three setting functions is set to load with the
' NoLoad option.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement


Namespace GUI.MdiChild.DeviceInfo
Public Class MfpDeviceInfo
    Inherits AbstractMfpView

    ''' <summary>
    ''' Order matters here: the base constructor receives the data objects first,
    ''' InitializeComponent creates the controls, and only then can myInit style them and read
    ''' m_ParameterInfo.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' myInit must follow InitializeComponent, because every call in it touches
        ' designer-created controls such as lstDeviceBasicInfo and grpDeviceStatus.
        myInit()
    End Sub

    ''' <summary>
    ''' Runs once per form instance, so the status group caption keeps the time of construction;
    ''' Refrash does not rewrite it.
    ''' </summary>
    Private Sub myInit()
        '****************************
        'すべてのコントロールに対してプロパティを設定
        '****************************
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        '***************************
        '一覧のスタイル設定
        '***************************
        Library.CFormUtility.SetListViewStyle(lstDeviceBasicInfo)
        ' All three lists get the same shared list-view style, so they differ only in the column
        ' settings applied below.
        Library.CFormUtility.SetListViewStyle(lstLastAccess)
        Library.CFormUtility.SetListViewStyle(lstDeviceStatus)

        '***************************
        '表示列の表示・幅設定・表示順の設定
        '***************************
        Utility.CDeviceBasicInfo.ResetListColumns(m_ParameterInfo.DeviceBasicInfoColumn, lstDeviceBasicInfo)
        ' Each list reads its own column definition from m_ParameterInfo, yet all three go through
        ' the same ResetListColumns routine used for the basic-info list.
        Utility.CDeviceBasicInfo.ResetListColumns(m_ParameterInfo.DeviceLastAccessInfoColumn, lstLastAccess)
        Utility.CDeviceBasicInfo.ResetListColumns(m_ParameterInfo.DeviceStatusInfoColumn, lstDeviceStatus)

        '***************************
        '表示文字列の設定
        '***************************
        Me.grpDeviceStatus.Text = String.Format(Library.CResource.GetResource("Message_DeviceCurrentStatus"), Date.Now.ToString)
    End Sub

    ''' <summary>
    ''' The first fill happens at Load, after myInit has set the columns, so rows line up with the
    ''' configured column order.
    ''' </summary>
    Private Sub MfpDeviceInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        updateDisplay()
    End Sub

    ''' <summary>デバイス情報を更新する</summary>
	Private Sub updateDisplay()

		' Rows are only appended here, never cleared, so any second call has to empty the lists
		' first, as Refrash does.
		Dim targetItem As ListViewItem

		'デバイスの基本情報をセット
		targetItem = Me.lstDeviceBasicInfo.Items.Add(Library.CResource.GetResource("Message_RegistName"))
		' Each basic row pairs a resource label in the first column with the matching value from
		' m_DeviceManagementInfo as a sub-item.
		targetItem.SubItems.Add(Me.m_DeviceManagementInfo.RegisterName)
		targetItem = Me.lstDeviceBasicInfo.Items.Add(Library.CResource.GetResource("Message_GroupName"))
		targetItem.SubItems.Add(Me.m_DeviceManagementInfo.GroupName)
		targetItem = Me.lstDeviceBasicInfo.Items.Add(Library.CResource.GetResource("Message_ModelName"))
		targetItem.SubItems.Add(Me.m_DeviceManagementInfo.ModelName)
		targetItem = Me.lstDeviceBasicInfo.Items.Add(Library.CResource.GetResource("Message_DeviceAddress"))
		targetItem.SubItems.Add(Me.m_DeviceManagementInfo.HostAddress)

		'デバイスの最終アクセス情報をセット
		Dim targetLoadConfig As CLoadConfig
		Dim targetLoadConfig2 As CLoadConfig
		' Adds one last-access row for each load config whose FunctionKind is ADDRESS_SETTING,
		' ADMIN_SETTING or AUTH_SETTING and whose DoLoad is True; any other function kind adds no
		' row.
		For index1 As Integer = 0 To Me.m_DeviceManagementInfo.LoadConfigList.Count - 1

			targetLoadConfig = Me.m_DeviceManagementInfo.LoadConfigList(index1)
			Select Case targetLoadConfig.FunctionKind
				Case CEnumDefine.EFunction.ADDRESS_SETTING
					If targetLoadConfig.DoLoad = False Then
						Continue For
					End If

					targetItem = Me.lstLastAccess.Items.Add(Library.CResource.GetResource("Message_LastAccess_AddressSetting"))
					' The time shown comes from ItemByFunction for the function kind, not from
					' targetLoadConfig, so two configs with the same kind would both show the
					' config that lookup returns.
					SetAccessTime(targetItem, Me.m_DeviceManagementInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.ADDRESS_SETTING))
				Case CEnumDefine.EFunction.ADMIN_SETTING
					If targetLoadConfig.DoLoad = False Then
						Continue For
					End If

					targetItem = Me.lstLastAccess.Items.Add(Library.CResource.GetResource("Message_LastAccess_AdminSetting"))
					SetAccessTime(targetItem, Me.m_DeviceManagementInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.ADMIN_SETTING))
				Case CEnumDefine.EFunction.AUTH_SETTING
					If targetLoadConfig.DoLoad = False Then
						Continue For
					End If

					targetItem = Me.lstLastAccess.Items.Add(Library.CResource.GetResource("Message_LastAccess_AuthSetting"))
					SetAccessTime(targetItem, Me.m_DeviceManagementInfo.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.AUTH_SETTING))
			End Select
		Next

		Dim canViewDeviceStatus As Boolean

		'カウンターは読めなくてハードとしては動作している前提で、
		'もし、POWENSTATUSのLOADがオフにされていたとしてもデバイスステータスとしては表示する（BTS_52165対応)
		canViewDeviceStatus = True
		' Second pass over the same list: the status group is hidden if any of the three setting
		' functions has DoLoad True together with LoadOption NoLoad. For example, ADMIN_SETTING
		' with DoLoad True and NoLoad hides it, while DoLoad False with NoLoad leaves it visible.
		For index2 As Integer = 0 To Me.m_DeviceManagementInfo.LoadConfigList.Count - 1
			targetLoadConfig2 = Me.m_DeviceManagementInfo.LoadConfigList(index2)
			Select Case targetLoadConfig2.FunctionKind

				Case CEnumDefine.EFunction.ADDRESS_SETTING
					If targetLoadConfig2.DoLoad AndAlso targetLoadConfig2.LoadOption = CEnumDefine.ELoadOption.NoLoad Then
						canViewDeviceStatus = False
					End If

				Case CEnumDefine.EFunction.ADMIN_SETTING
					If targetLoadConfig2.DoLoad AndAlso targetLoadConfig2.LoadOption = CEnumDefine.ELoadOption.NoLoad Then
						canViewDeviceStatus = False
					End If

				Case CEnumDefine.EFunction.AUTH_SETTING
					If targetLoadConfig2.DoLoad AndAlso targetLoadConfig2.LoadOption = CEnumDefine.ELoadOption.NoLoad Then
						canViewDeviceStatus = False
					End If
			End Select
		Next


		' Both tests must pass to show status rows: the device is not under local file management,
		' and the check above found no NoLoad setting.
		If (Not m_DeviceManagementInfo.IsLocalFileManagement) AndAlso canViewDeviceStatus Then
			Me.grpDeviceStatus.Visible = True

			'デバイスの状態情報をセット
			'プリンター
			targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_Printer"))
			' The getIconIndex overload is picked by the enum type, so printer and scanner each
			' use their own mapping to a state image.
			targetItem.StateImageIndex = getIconIndex(Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.PrinterStatus.StatusByEnum)
			targetItem.SubItems.Add(Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.PrinterStatus.GetStatusDisplayString)
			'スキャナー
			targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_Scanner"))
			targetItem.StateImageIndex = getIconIndex(Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.ScannerStatus.StatusByEnum)
			targetItem.SubItems.Add(Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.ScannerStatus.GetStatusDisplayString)

			'システムステータス（PSA4.0ではNGの状態らしい）
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.SystemStatus.ServiceMode.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_SystemStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsServiceMode"))
				targetItem.StateImageIndex = 1

			End If
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.SystemStatus.AdminMode.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_SystemStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsAdminMode"))
				targetItem.StateImageIndex = 1

			End If
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.SystemStatus.DeviceLock.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_SystemStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsDeviceLock"))
				targetItem.StateImageIndex = 1

			End If
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.SystemStatus.TwainLock.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_SystemStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsTwainLock"))
				targetItem.StateImageIndex = 1

			End If
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.SystemStatus.ProgramUpdate.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_SystemStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsProgramUpdate"))
				targetItem.StateImageIndex = 1

			End If
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.SystemStatus.Interrupt.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_SystemStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsInterrupt"))
				targetItem.StateImageIndex = 1

			End If
			'パワーステータス（PSA3.0と違い、不要なデータは取得していない）
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.PowerStatus.SubPower.ToUpper.Equals(Boolean.FalseString.ToUpper) Then
				' Unlike the other flags, SubPower adds its row when the value equals "FALSE"
				' after upper-casing, not "TRUE".
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_PowerStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsSubPower"))
				targetItem.StateImageIndex = 1
			End If
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.PowerStatus.Sleep.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_PowerStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsSleep"))
				targetItem.StateImageIndex = 1
			End If
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.PowerStatus.LowPower.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_PowerStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_IsLowPower"))
				targetItem.StateImageIndex = 1
			End If
			' SuperWarp is compared case-sensitively with exactly "On" or "Off". Any other value,
			' such as "on", adds no row.
			If Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.PowerStatus.SuperWarp.Equals("On") Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_PowerStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_SuperWarp_On"))
				targetItem.StateImageIndex = 1
				' Nothing follows in the method, so this Return and the one below only leave it
				' early.
				Return
			ElseIf Me.m_DeviceInfo.AdminDeviceInfo.StatusInfo.PowerStatus.SuperWarp.Equals("Off") Then
				targetItem = Me.lstDeviceStatus.Items.Add(Library.CResource.GetResource("Message_DeviceStatus_PowerStatus"))
				targetItem.SubItems.Add(Library.CResource.GetResource("Message_DeviceStatus_SuperWarp_Off"))
				targetItem.StateImageIndex = 1
				Return
			End If
		Else
			' When hidden, lstDeviceStatus gets no rows on this pass.
			Me.grpDeviceStatus.Visible = False
		End If
		

	End Sub

    ''' <summary>
    ''' Adds exactly one sub-item to the row: the no-access message when IsNoAccess is True,
    ''' otherwise LastAccessDate formatted by ToString in the current culture.
    ''' </summary>
    Private Sub SetAccessTime(ByRef targetItem As ListViewItem, ByVal config As CLoadConfig)
        If config.IsNoAccess = True Then
            targetItem.SubItems.Add(Library.CResource.GetResource("Message_NoAccess"))
            Return
        End If
        targetItem.SubItems.Add(config.LastAccessDate.ToString)
    End Sub

    ''' <summary>
    ''' Maps a printer status to a state image index. READY, BUSY, NOT_READY, OFFLINE_ERROR and any
    ''' unlisted value give 0; ERROR_, WARMING_UP and BUSY_ERROR give 2; LOWPOWER gives 1, the same
    ''' index as the system and power rows.
    ''' </summary>
    Private Function getIconIndex(ByVal currentStatus As DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus) As Integer
        Select Case currentStatus
            Case DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus.READY
                Return 0
            Case DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus.BUSY
                Return 0
            Case DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus.ERROR_
                Return 2
            Case DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus.WARMING_UP
                Return 2
            Case DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus.BUSY_ERROR
                Return 2
            Case DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus.NOT_READY
                Return 0
            Case DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus.LOWPOWER
                Return 1
            Case DataObjectV751.Device.AdminInfo.Status.CPrinterStatus.EDevicePrinterStatus.OFFLINE_ERROR
                Return 0
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Same mapping as the printer overload, applied to the scanner status enum: 0 for READY, BUSY,
    ''' NOT_READY, OFFLINE_ERROR and unlisted values, 2 for ERROR_, WARMING_UP and BUSY_ERROR, and 1
    ''' for LOWPOWER.
    ''' </summary>
    Private Function getIconIndex(ByVal currentStatus As DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus) As Integer
        Select Case currentStatus
            Case DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus.READY
                Return 0
            Case DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus.BUSY
                Return 0
            Case DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus.ERROR_
                Return 2
            Case DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus.WARMING_UP
                Return 2
            Case DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus.BUSY_ERROR
                Return 2
            Case DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus.NOT_READY
                Return 0
            Case DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus.LOWPOWER
                Return 1
            Case DataObjectV751.Device.AdminInfo.Status.CScannerStatus.EDeviceScannerStatus.OFFLINE_ERROR
                Return 0
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Clears all three lists and then refills them from the current data objects. It does not
    ''' touch the group caption or grpDeviceStatus visibility, because updateDisplay sets visibility
    ''' itself.
    ''' </summary>
    Public Sub Refrash()
        Me.lstDeviceBasicInfo.Items.Clear()
        Me.lstLastAccess.Items.Clear()
        Me.lstDeviceStatus.Items.Clear()
        Me.updateDisplay()
    End Sub

End Class
End Namespace
