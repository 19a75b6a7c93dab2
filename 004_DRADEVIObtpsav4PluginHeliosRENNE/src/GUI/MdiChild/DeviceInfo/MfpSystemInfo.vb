' Fills two list views on a device-information view with a read-only summary of one device:
' storage, memory, option and fax availability, authentication settings, network type and firmware
' versions. The constructor builds the controls, and myInit then styles both lists and loads their
' column definitions. updateDisplay reads the device data object and appends one row per item,
' with a label in the first column and a value sub-item. Refrash clears both lists before
' rebuilding, because updateDisplay only appends. Card-type names are resolved by
' GetDisplayCardType and by inline copies of its logic, which all share m_AuthDeviceController and
' its selected plugin.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl

Namespace GUI.MdiChild.DeviceInfo
''' <summary>
''' システム情報を表示するView
''' </summary>
''' <remarks></remarks>
Public Class MfpSystemInfo
    Inherits AbstractMfpView

    ''' <summary>
    ''' Application options loaded once in myInit. Its PluginName is the plugin ID selected on
    ''' m_AuthDeviceController before any card-type lookup outside the known names, so it must be
    ''' set before updateDisplay runs.
    ''' </summary>
    Private m_AppOption As v2.Plugin.InterfaceDefine.AppOption.CAppOption
    ''' <summary>
    ''' One controller instance per view, created by the field initializer before the constructor
    ''' body runs. Every extra card-type lookup overwrites its SelectedPluginID and leaves it at the
    ''' last value chosen, so each lookup below sets the plugin again instead of trusting the value
    ''' left behind.
    ''' </summary>
    Private m_AuthDeviceController As CAuthDeviceController = CAuthDeviceController.CreateDefaultInstance(False)


#Region "Viewの初期設定"

    ''' <summary>
    ''' The order matters here. The base call receives the device management, device and parameter
    ''' objects. InitializeComponent then creates the list views and tooltip, and only after that
    ''' can myInit style those controls and set their columns. No data is shown yet; rows are added
    ''' later by updateDisplay.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As v4.DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()
        myInit()
    End Sub

    ''' <summary>
    ''' Runs once, from the constructor. It loads the application options first, so that later
    ''' card-type lookups through the controller have a plugin name. It then applies the shared form
    ''' and list-view styling and rebuilds the columns of both lists from the definitions in
    ''' m_ParameterInfo: one set for the option list and one for the firmware list.
    ''' </summary>
    Private Sub myInit()

        ' Read before any styling so that m_AppOption is set by the time updateDisplay can call
        ' into the controller. It is not read again later, so Refrash also works with the options
        ' loaded here.
        m_AppOption = CParameterInfo.GetAppOption()

        'コントロール初期化
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        Library.CFormUtility.SetListViewStyle(Me.lstDeviceOption, Nothing, Nothing, False)
        Library.CFormUtility.SetListViewStyle(Me.lstFirmwareVersion, Nothing, Nothing, False)

        ' Columns are set here and never touched by updateDisplay, so every row it adds must fit
        ' this layout: a label in the first column and a single value sub-item.
        Utility.CDeviceSystemInfo.ResetListColumns(m_ParameterInfo.DeviceOptionInfoColumn, Me.lstDeviceOption)
        Utility.CDeviceSystemInfo.ResetListColumns(m_ParameterInfo.DeviceFWVersionInfoColumn, Me.lstFirmwareVersion)

    End Sub

#End Region

    ''' <summary>
    ''' View初期表示時に呼ばれる
    ''' </summary>
    ''' <param name="sender">操作されたﾌｫｰﾑ</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub MfpSystemInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Populates the lists without clearing them first; if this ran again on the same view
        ' without going through Refrash, every row would appear twice.
        updateDisplay()
    End Sub


    ''' <summary>
    ''' 機器情報を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub updateDisplay()

        ' Builds every row from the current m_DeviceInfo in a fixed order: storage, memory, four
        ' fax rows, prefix/suffix, IP-address and internet fax, authentication (normal, then VLAN
        ' when enabled), Ethernet type, duplex, Adf and two Dsc rows. Firmware versions go into
        ' the second list last. item is reused for each row, so each sub-item lands on the row
        ' created just before it.
        Dim item As ListViewItem
        Dim oSupportFunction As DataObjectV719.Device.AdminSetting.DetailInfo.CSupportFunction = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
        Dim oLoadingOption As DataObjectV719.Device.AdminSetting.DetailInfo.CLoadingOption = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption

        ' The installed and not-installed labels and the MB unit are fetched once and reused by
        ' every yes/no row and every size row below.
        Dim checkInsstalledString As String = Library.CResource.GetResource("Message_DeviceOption_Installed", "", "")
        Dim checkNotInsstalledString As String = Library.CResource.GetResource("Message_DeviceOption_NotInstalled", "", "")
        Dim Unit_MB As String = Library.CResource.GetResource("Message_Unit_MB", "", "")

        Dim strOptionInfo As String

#Region "HDD"

        ' Both the HDD and the SSD figures come from this one hard-disk list. Entries are told
        ' apart only by their Name, compared without regard to case.
        Dim oHardDiskList As DataObjectV719.Device.AdminInfo.Storage.CHardDiskList = Me.m_DeviceInfo.AdminDeviceInfo.StorageInf.HardDiskList
        Dim oRamList As DataObjectV719.Device.AdminInfo.Storage.CRamList
        Dim dblMemoryTotal As Double
        Dim intRamCount As Integer

        ' The Installed flag is a string, not a Boolean, and counts as true only when it equals
        ' "True" ignoring case. Any other text, including an empty string, falls to the Else
        ' branch. A Nothing value would raise NullReferenceException at ToUpper.
        If oLoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            Dim dblHddTotal As Double = 0.0
            Dim dblHddUsed As Double = 0.0
            Dim dblHddSpace As Double = 0.0
            For intI As Integer = 0 To oHardDiskList.Count - 1
                If "HardDisk".ToUpper.Equals(oHardDiskList.Item(intI).Name.ToUpper) Then
                    If oHardDiskList.Item(intI).Size.ToString() IsNot Nothing _
                        AndAlso Not (oHardDiskList.Item(intI).Size.ToString() = "") Then
                        dblHddTotal += Convert.ToDouble(oHardDiskList.Item(intI).Size)
                    End If
                    If oHardDiskList.Item(intI).Used.ToString() IsNot Nothing _
                        AndAlso Not (oHardDiskList.Item(intI).Used.ToString() = "") Then
                        dblHddUsed += Convert.ToDouble(oHardDiskList.Item(intI).Used)
                    End If
                End If
            Next

            ' Free space is derived rather than read. Continuing the example, 150000 - 30000 =
            ' 120000. The three rows format their numbers with Convert.ToString and append the MB
            ' unit, so 120000 shows as "120000" followed by the unit text.
            dblHddSpace = dblHddTotal - dblHddUsed
            'Online HDD TOTAL
            strOptionInfo = Convert.ToString(dblHddTotal) & Unit_MB
            item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_HDD_Total", "", ""))
            item.SubItems.Add(strOptionInfo)

            'Online HDD USED
            strOptionInfo = Convert.ToString(dblHddUsed) & Unit_MB
            item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_HDD_Used", "", ""))
            item.SubItems.Add(strOptionInfo)


            'Online HDD Space
            strOptionInfo = Convert.ToString(dblHddSpace) & Unit_MB
            item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_HDD_Depo", "", ""))
            item.SubItems.Add(Convert.ToString(strOptionInfo))

        Else

            ' SSD figures are tried only when the flag is exactly false (ignoring case) and the
            ' disk list has entries. An unrecognised flag value, or an empty list, goes straight
            ' to the single not-installed HDD row.
            If oLoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.FalseString.ToUpper) _
                AndAlso oHardDiskList.Count > 0 Then
                Dim dblHddTotal As Double = 0.0
                Dim dblHddUsed As Double = 0.0
                Dim dblHddSpace As Double = 0.0
                Dim bFlgSSD As Boolean = False
                ' Uses the same summing rule as the HardDisk loop, but only for entries named
                ' SolidStateDrive. bFlgSSD records whether at least one such entry was seen, even
                ' if its size values were blank.
                For intI As Integer = 0 To oHardDiskList.Count - 1
                    If "SolidStateDrive".ToUpper.Equals(oHardDiskList.Item(intI).Name.ToUpper) Then
                        If bFlgSSD = False Then
                            bFlgSSD = True
                        End If

                        If oHardDiskList.Item(intI).Size.ToString() IsNot Nothing _
                            AndAlso Not (oHardDiskList.Item(intI).Size.ToString() = "") Then
                            dblHddTotal += Convert.ToDouble(oHardDiskList.Item(intI).Size)
                        End If
                        If oHardDiskList.Item(intI).Used.ToString() IsNot Nothing _
                            AndAlso Not (oHardDiskList.Item(intI).Used.ToString() = "") Then
                            dblHddUsed += Convert.ToDouble(oHardDiskList.Item(intI).Used)
                        End If
                    End If
                Next

                ' A false flag with disks listed but no SSD among them still reports HDD as not
                ' installed. This path therefore always ends in exactly one HDD row or three SSD
                ' rows.
                If bFlgSSD = False Then
                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_HDD", "", ""))
                    item.SubItems.Add(checkNotInsstalledString)
                Else

                    ' SSD free space uses the same subtraction: a total of 256000 with 56000 used
                    ' shows 200000. The SSD rows have their own label keys but use the same MB
                    ' unit.
                    dblHddSpace = dblHddTotal - dblHddUsed

                    'Online HDD TOTAL
                    strOptionInfo = Convert.ToString(dblHddTotal) & Unit_MB
                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_SSD_Total", "", ""))
                    item.SubItems.Add(strOptionInfo)

                    'Online HDD USED
                    strOptionInfo = Convert.ToString(dblHddUsed) & Unit_MB
                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_SSD_Used", "", ""))
                    item.SubItems.Add(strOptionInfo)

                    'Online HDD Space
                    strOptionInfo = Convert.ToString(dblHddSpace) & Unit_MB
                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_SSD_Depo", "", ""))
                    item.SubItems.Add(Convert.ToString(strOptionInfo))
                End If
            Else
                item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_HDD", "", ""))
                item.SubItems.Add(checkNotInsstalledString)
            End If
        End If

#End Region

#Region "Memory"

        ' The memory total is the sum of every RAM entry's Size, with empty values skipped. Two
        ' entries of 2048 and 1024 show 3072. An empty list gives 0, and the row still appears as
        ' "0" plus the unit. The row is added before the loop, so the sub-item lands on it
        ' afterwards.
        dblMemoryTotal = 0.0
        oRamList = Me.m_DeviceInfo.AdminDeviceInfo.StorageInf.Storage.RamList
        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Memory", "", ""))
        For intRamCount = 0 To oRamList.Count - 1

            If oRamList.Item(intRamCount).Size.ToString() IsNot Nothing _
                AndAlso Not (oRamList.Item(intRamCount).Size.ToString() = "") Then
                dblMemoryTotal += Convert.ToDouble(oRamList.Item(intRamCount).Size)
            End If
        Next
        strOptionInfo = Convert.ToString(dblMemoryTotal) & Unit_MB
        item.SubItems.Add(strOptionInfo)

#End Region

#Region "Fax1"

        ' Fax1 and Fax2 are string flags tested the same way as the HDD flag, while Fax3 and Fax4
        ' below use Boolean properties directly. Either way, each fax row is always added with
        ' installed or not installed.
        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Fax1", "", ""))
        If oSupportFunction.Fax.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If

#End Region

#Region "Fax2"

        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Fax2", "", ""))
        If oSupportFunction.Fax2.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If

#End Region

#Region "Fax3"
        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Fax3", "", ""))
        If oSupportFunction.IsSupportFax3rd Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If

#End Region

#Region "Fax4"

        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Fax4", "", ""))
        If oSupportFunction.IsSupportFax4th Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If
#End Region

#Region "PrefixSuffix"

        ' The prefix/suffix row depends on the same HDD Installed flag as the storage block. When
        ' that flag is anything but true, the row is left out entirely rather than shown as not
        ' installed, so a device reported with SSD figures gets no such row.
        If oLoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_SystemConnection_PrefixSuffix", "", ""))
            If Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix Then
                item.SubItems.Add(checkInsstalledString)
            Else
                item.SubItems.Add(checkNotInsstalledString)
            End If
        End If

#End Region


#Region "IAddressFAX"

        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_IPAddressFax", "", ""))
        ' Whether IP-address fax and internet fax are supported is decided by m_ParameterInfo from
        ' the whole device object, not read from a single flag here.
        If Me.m_ParameterInfo.IsSupportIPAddressFax(Me.m_DeviceInfo) Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If

#End Region

#Region "InternetFAX"

        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_InternetFax", "", ""))
        If Me.m_ParameterInfo.IsSupportIfax(Me.m_DeviceInfo) Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If

#End Region


#Region "AuthMethod"

        ' Authentication is read from DeviceData, while the storage, option, network and firmware
        ' rows read DeviceDataB02. The first Select adds the method row; a method other than None,
        ' BiometricAuth or CardAuth leaves that row without a value sub-item. The second Select
        ' adds detail rows only for the biometric and card methods, so None adds nothing more.
        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_DeviceAuthMethod", "", ""))
        Select Case Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
            Case "None"
                item.SubItems.Add(Library.CResource.GetResource("DeviceAuthMethod_None", "", ""))
            Case "BiometricAuth"
                item.SubItems.Add(Library.CResource.GetResource("DeviceAuthMethod_BiometricAuth", "", ""))
            Case "CardAuth"
                item.SubItems.Add(Library.CResource.GetResource("DeviceAuthMethod_CardAuth", "", ""))
        End Select

        Select Case Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
            Case "BiometricAuth"
                ' The device-type row is added only when a type string is present. Au101 and Au102
                ' get their resource labels, and any other non-empty type shows a blank value. The
                ' action-type row after it is added in every biometric case.
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Length > 0 Then
                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Message_DeviceOption_AuthDevice_Type", "", ""))
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au101") Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101", "", ""))
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au102") Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102", "", ""))
                    Else
                        item.SubItems.Add("")
                    End If
                End If
                item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_AuthMethod_Type", "", ""))
                ' Action setting values are compared case-sensitively with =. An unrecognised
                ' value still adds the row, with a blank value.
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMulti" Then
                    item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMulti", "", ""))
                ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnOne" Then
                    item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnOne", "", ""))
                ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMultiPINCodeAuth" Then
                    item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMultiPINCodeAuth", "", ""))
                Else
                    item.SubItems.Add("")
                End If

            Case "CardAuth"

                ' There are two display paths. When multi-type selection is enabled or more than
                ' one type is enabled, all enabled types are joined. Otherwise the row is built
                ' from CardType plus an optional CardType2 suffix. Both operands of Or are
                ' evaluated, so EnableCardTypeList is read even when the first test is already
                ' true.
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable = True Or Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count > 1 Then
                    Dim sCardTypeList As String = String.Empty
                    Dim sDisplayCardType As String = String.Empty
                    ' Names are joined with a slash in list order, and types whose display name
                    ' comes back empty are dropped without leaving an empty slot. Example: types
                    ' that map to A, to an empty name, then to B give "A/B". A list with no usable
                    ' names gives an empty value.
                    For Each oEnableCardType As v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType In Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList
                        sDisplayCardType = GetDisplayCardType(oEnableCardType.CardType)
                        If Not String.IsNullOrEmpty(sDisplayCardType) Then
                            If String.IsNullOrEmpty(sCardTypeList) Then
                                sCardTypeList = sDisplayCardType
                            Else
                                sCardTypeList = sCardTypeList + "/" + sDisplayCardType
                            End If
                        End If
                    Next
                    ' The joined row uses the same CardAuth_Type label as the single-type path, so
                    ' the list shows one card-type row whichever path built it.
                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type", "", ""))
                    item.SubItems.Add(sCardTypeList)
                Else
                    Dim strTempCardType As String = ""
                    ' The second card type adds a "/name" suffix only when AuthDataCardType2 is
                    ' not None and CardType2 matches a name in this chain, compared without case.
                    ' Any CardType2 outside this chain, including TouchCardCac and TouchCardPiv,
                    ' leaves the suffix empty.
                    If Not (Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataCardType2.Equals(v4.DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.None)) Then
                        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Felica".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Mifare".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Hid".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FcfGeneral".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FcfCampus".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Ssfc".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "MifarePid".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "LegicPid".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "HidIClass".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FelicaPrivate".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Multiple".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                        ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Android".ToUpper Then
                            strTempCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
                        End If
                    End If

                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type", "", ""))
                    ' Resolves the primary type. Each known name gives its resource label followed
                    ' by the suffix built above: primary label X with secondary label Y shows
                    ' "X/Y". When no name matches and IsExtraCardType is false, the row is left
                    ' without a value sub-item.
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Felica".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Mifare".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Hid".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FcfGeneral".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FcfCampus".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Ssfc".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "MifarePid".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "LegicPid".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "HidIClass".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FelicaPrivate".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "TouchCardCac".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult11", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "TouchCardPiv".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult12", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Multiple".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Android".ToUpper Then
                        item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "") & strTempCardType)
                    ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsExtraCardType Then
                        Dim strCardType As String = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                        ' The value 0 is only a starting value. It is replaced by the parsed value
                        ' before it is used, and the Catch path never reads it.
                        Dim eCardType As CCardTypeInfo.ECardType = CType(0, CCardTypeInfo.ECardType)
                        Try
                            ' Selecting the plugin before parsing means every lookup starts from
                            ' the application's plugin, even if an earlier lookup switched it.
                            m_AuthDeviceController.SelectedPluginID = Me.m_AppOption.PluginName
                            ' This Enum.Parse overload is case-sensitive and throws when the text
                            ' names no member. The Catch then shows the raw CardType text, so an
                            ' unknown type still produces a value.
                            eCardType = CType([Enum].Parse(GetType(CCardTypeInfo.ECardType), strCardType), CCardTypeInfo.ECardType)
                            If eCardType = CCardTypeInfo.ECardType.AsukaCBPRLG Then
                                ' For AsukaCBPRLG, the display name comes from the
                                ' KeyBoardEmulation plugin instead of the application's plugin.
                                ' The controller keeps this selection until the next lookup resets
                                ' it.
                                m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                            End If
                            ' When the selected plugin ID equals the literal compared here and the
                            ' type is FelicaPrivate, the label under the lblICTypeResult13 key is
                            ' shown instead of asking the plugin. Otherwise the plugin's card info
                            ' supplies DisplayCardName.
                            If ("OMNIKEY 5427CK (AU-205H)").Equals(m_AuthDeviceController.SelectedPluginID) AndAlso eCardType = CCardTypeInfo.ECardType.FelicaPrivate Then
                                item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", ""))
                            Else
                                item.SubItems.Add(m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eCardType).CardTypeInfo.DisplayCardName)
                            End If
                        Catch

                            ' Any exception from plugin selection, parsing or the plugin lookup is
                            ' swallowed, and the stored CardType string is shown as is.
                            item.SubItems.Add(strCardType)
                        End Try
                    End If
                End If
                ' The action-type row follows in every card case, whichever path built the type
                ' row above. Card action values are matched case-sensitively, and unknown ones
                ' show a blank value.
                item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_AuthMethod_Type", "", ""))
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardOnly" Then
                    item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardOnly", "", ""))
                ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardWithPassword" Then
                    item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardWithPassword", "", ""))
                ElseIf Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "ICCardAuthPINCodeAuth" Then
                    item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_ICCardAuthPINCodeAuth", "", ""))
                Else
                    item.SubItems.Add("")
                End If
            Case Else
                'Unknown Auth Type
        End Select


        ' Repeats the normal authentication logic against DeviceDataVLAN, using the VLAN variants
        ' of the label keys for the method, device-type, action-type and card-type rows. It runs
        ' only when IsVLANEnable is true, so without VLAN no VLAN rows appear at all. Any change
        ' to the card or biometric handling above has to be repeated here to keep both sets of
        ' rows consistent.
        If m_DeviceInfo.IsVLANEnable Then

            item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_DeviceAuthMethodVLAN", "", ""))
            Select Case Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                Case "None"
                    item.SubItems.Add(Library.CResource.GetResource("DeviceAuthMethod_None", "", ""))
                Case "BiometricAuth"
                    item.SubItems.Add(Library.CResource.GetResource("DeviceAuthMethod_BiometricAuth", "", ""))
                Case "CardAuth"
                    item.SubItems.Add(Library.CResource.GetResource("DeviceAuthMethod_CardAuth", "", ""))
            End Select

            Select Case Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                Case "BiometricAuth"
                    If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Length > 0 Then
                        ' Like the non-VLAN device-type key above, this key is requested by its
                        ' full dotted name, while the other keys in this block use short names.
                        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Message_DeviceOption_AuthDevice_TypeVLAN", "", ""))
                        If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au101") Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101", "", ""))
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au102") Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102", "", ""))
                        Else
                            item.SubItems.Add("")
                        End If
                    End If
                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_AuthMethod_TypeVLAN", "", ""))
                    If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMulti" Then
                        item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMulti", "", ""))
                    ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnOne" Then
                        item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnOne", "", ""))
                    ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMultiPINCodeAuth" Then
                        item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMultiPINCodeAuth", "", ""))
                    Else
                        item.SubItems.Add("")
                    End If

                Case "CardAuth"

                    ' Chooses the branch the same way as the normal case. All enabled VLAN types
                    ' are joined when multi-selection is on or more than one type is enabled,
                    ' through GetDisplayCardType, which also moves the shared controller's
                    ' selected plugin.
                    If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable = True Or Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count > 1 Then
                        Dim sCardTypeList_V As String = String.Empty
                        Dim sDisplayCardType_V As String = String.Empty
                        For Each oEnableCardType As v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType In Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList
                            sDisplayCardType_V = GetDisplayCardType(oEnableCardType.CardType)
                            If Not String.IsNullOrEmpty(sDisplayCardType_V) Then
                                If String.IsNullOrEmpty(sCardTypeList_V) Then
                                    sCardTypeList_V = sDisplayCardType_V
                                Else
                                    sCardTypeList_V = sCardTypeList_V + "/" + sDisplayCardType_V
                                End If
                            End If
                        Next
                        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_TypeVLAN", "", ""))
                        item.SubItems.Add(sCardTypeList_V)
                    Else
                        Dim strTempCardType_V As String = ""
                        ' As in the normal block, the CardType2 suffix covers only the names
                        ' listed in this chain. Other values leave strTempCardType_V empty.
                        If Not (Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataCardType2.Equals(v4.DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.None)) Then
                            If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Felica".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Mifare".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Hid".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FcfGeneral".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FcfCampus".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Ssfc".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "MifarePid".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "LegicPid".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "HidIClass".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FelicaPrivate".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")

                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Multiple".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                            ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Android".ToUpper Then
                                strTempCardType_V = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
                            End If
                        End If

                        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_TypeVLAN", "", ""))
                        If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Felica".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Mifare".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Hid".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FcfGeneral".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FcfCampus".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Ssfc".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "MifarePid".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "LegicPid".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "HidIClass".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FelicaPrivate".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "TouchCardCac".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult11", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "TouchCardPiv".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult12", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Multiple".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Android".ToUpper Then
                            item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "") & strTempCardType_V)
                        ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsExtraCardType Then
                            Dim strCardType_V As String = m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                            Dim eCardType_V As CCardTypeInfo.ECardType = CType(0, CCardTypeInfo.ECardType)
                            Try
                                m_AuthDeviceController.SelectedPluginID = Me.m_AppOption.PluginName
                                eCardType_V = CType([Enum].Parse(GetType(CCardTypeInfo.ECardType), strCardType_V), CCardTypeInfo.ECardType)
                                If eCardType_V = CCardTypeInfo.ECardType.AsukaCBPRLG Then
                                    m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                                End If
                                If ("OMNIKEY 5427CK (AU-205H)").Equals(m_AuthDeviceController.SelectedPluginID) AndAlso eCardType_V = CCardTypeInfo.ECardType.FelicaPrivate Then
                                    item.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", ""))
                                Else
                                    item.SubItems.Add(m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eCardType_V).CardTypeInfo.DisplayCardName)
                                End If
                            Catch

                                item.SubItems.Add(strCardType_V)
                            End Try
                        End If
                    End If
                    item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_AuthMethod_TypeVLAN", "", ""))
                    If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardOnly" Then
                        item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardOnly", "", ""))
                    ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardWithPassword" Then
                        item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardWithPassword", "", ""))
                    ElseIf Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "ICCardAuthPINCodeAuth" Then
                        item.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_ICCardAuthPINCodeAuth", "", ""))
                    Else
                        item.SubItems.Add("")
                    End If
                Case Else
                    'Unknown Auth Type
            End Select

        End If
#End Region

#Region "NetworkType"
        ' The Ethernet type comes from DeviceDataB02. Only the three listed type strings add a
        ' row, matched case-sensitively. Any other value, including an empty one, adds no network
        ' row at all.
        Dim oEthernet As DataObjectV719.Device.AdminSetting.InterfaceSetting.CEthernet = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.InterfaceSetting.Ethernet

        If oEthernet.Type = "Ethernet10_100BaseT" Then
            item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_EthernetType", "", ""))
            item.SubItems.Add(Library.CResource.GetResource("EthernetType_10_100BaseT", "", ""))
        ElseIf oEthernet.Type = "Ethernet10_100_1000BaseT" Then
            item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_EthernetType", "", ""))
            item.SubItems.Add(Library.CResource.GetResource("EthernetType_10_100_1000BaseT", "", ""))
        ElseIf oEthernet.Type = "Ethernet100_1000BaseT" Then
            item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_EthernetType", "", ""))
            item.SubItems.Add(Library.CResource.GetResource("EthernetType_100_1000BaseT", "", ""))
        End If
#End Region

#Region "LoadingOption"

#Region "Duplex"

        ' Duplex and Adf are string flags, tested with the same case-insensitive "True" check as
        ' the HDD flag. Dsc and Dsc2 below use Boolean support properties. All four rows are
        ' always added.
        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Duplex", "", ""))
        If oLoadingOption.Duplex.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If

#End Region

#Region "Adf"

        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Adf", "", ""))
        If oLoadingOption.Adf.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If
#End Region

#Region "Dsc"

        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Dsc", "", ""))
        If oSupportFunction.IsSupportDsc Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If
#End Region

#Region "Dsc2"

        item = Me.lstDeviceOption.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Dsc2", "", ""))
        If oSupportFunction.IsSupportDsc2 Then
            item.SubItems.Add(checkInsstalledString)
        Else
            item.SubItems.Add(checkNotInsstalledString)
        End If
#End Region

#End Region

#Region "FirmwareVersion"

        ' Firmware rows go to the second list view, one per version entry, with the name in the
        ' first column and Code as the sub-item.
        Dim oVersionList As DataObjectV719.Device.AdminSetting.DetailInfo.CVersionCollection = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.VersionList

        For intI As Integer = 0 To oVersionList.Count - 1
            ' Entries whose name is empty or only whitespace are skipped: "  " is dropped, while "
            ' Main " is kept, with its original spacing, as the label. Both sides of And are
            ' evaluated, so a Nothing name raises an exception at Length.
            If (oVersionList.Item(intI).Name.Length > 0 And Not (oVersionList.Item(intI).Name.Trim.Equals(""))) Then
                item = Me.lstFirmwareVersion.Items.Add(oVersionList.Item(intI).Name)
                item.SubItems.Add(oVersionList.Item(intI).Code)
            End If
        Next
#End Region

    End Sub


    ''' <summary>
    ''' Rebuilds the display from the current m_DeviceInfo. Both lists are emptied first because
    ''' updateDisplay only appends rows. Whatever object m_DeviceInfo references at call time is
    ''' what gets shown; this method does not reload it.
    ''' </summary>
    Public Sub Refrash()

        Me.lstDeviceOption.Items.Clear()
        Me.lstFirmwareVersion.Items.Clear()
        Me.updateDisplay()
    End Sub

    ''' <summary>
    ''' Maps one card-type name to its display text. Known names are compared without case and
    ''' return their resource labels. Anything else goes through the controller's plugin, and on any
    ''' failure the input itself is returned. An empty input fails Enum.Parse and comes back empty,
    ''' which callers use to drop it from the joined list. A Nothing input throws at ToUpper,
    ''' outside the Try.
    ''' </summary>
    Private Function GetDisplayCardType(ByVal sInputCardType As String) As String
        Dim sReturnCardTypeName As String = String.Empty
        If sInputCardType.ToUpper = "Felica".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
        ElseIf sInputCardType.ToUpper = "Mifare".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
        ElseIf sInputCardType.ToUpper = "Hid".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
        ElseIf sInputCardType.ToUpper = "FcfGeneral".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
        ElseIf sInputCardType.ToUpper = "FcfCampus".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
        ElseIf sInputCardType.ToUpper = "Ssfc".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
        ElseIf sInputCardType.ToUpper = "MifarePid".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
        ElseIf sInputCardType.ToUpper = "LegicPid".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "")
        ElseIf sInputCardType.ToUpper = "HidIClass".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "")
        ElseIf sInputCardType.ToUpper = "FelicaPrivate".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")
        ElseIf sInputCardType.ToUpper = "TouchCardCac".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult11", "", "")
        ElseIf sInputCardType.ToUpper = "TouchCardPiv".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult12", "", "")
        ElseIf sInputCardType.ToUpper = "Multiple".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
        ElseIf sInputCardType.ToUpper = "Android".ToUpper Then
            sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
        Else
            Dim strCardType As String = sInputCardType
            Dim eCardType As CCardTypeInfo.ECardType = CType(0, CCardTypeInfo.ECardType)
            Try
                ' Side effect: sets SelectedPluginID on the shared controller, to the
                ' application's plugin or to KeyBoardEmulation for AsukaCBPRLG, and leaves it
                ' there after returning.
                m_AuthDeviceController.SelectedPluginID = Me.m_AppOption.PluginName
                eCardType = CType([Enum].Parse(GetType(CCardTypeInfo.ECardType), strCardType), CCardTypeInfo.ECardType)
                If eCardType = CCardTypeInfo.ECardType.AsukaCBPRLG Then
                    m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                End If
                If ("OMNIKEY 5427CK (AU-205H)").Equals(m_AuthDeviceController.SelectedPluginID) AndAlso eCardType = CCardTypeInfo.ECardType.FelicaPrivate Then
                    sReturnCardTypeName = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                Else
                    sReturnCardTypeName = m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eCardType).CardTypeInfo.DisplayCardName
                End If
            Catch

                ' Fallback for a name that is not an enum member, or for a plugin lookup that
                ' throws: the caller sees the raw card-type string, so an unlisted "XyzCard" is
                ' shown as XyzCard.
                sReturnCardTypeName = strCardType
            End Try
        End If
        ' The result is empty only when the input was empty, or when a resource or the plugin
        ' returned empty text.
        Return sReturnCardTypeName
    End Function
End Class
End Namespace
