' Adapts one device family to the host's device-plugin base class. It supplies the device-info
' form, admin confirmation, local file saving, market-area choices, a bulk-copy source task, and
' conversion of a local data file into many older data object formats.
' m_TargetDeviceManagementInfo is the state these members share: GetDeviceInfoFormImpl and
' ConfirmAdmin replace it, while SaveLocalFile and GetBulkCopySourceDeviceLoadTask read it. File
' conversion reads the device once and derives every other format from it, part of them through a
' chain of intermediate formats whose order matters. Supported device keys and per-device colour
' flags come from a plugin XML file under the application startup folder.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine
Imports System.IO
Imports V23 = DRADEVIO.bt.psa.v2.DataObjectV23
Imports DRADEVIO.bt.psa.v2.Library
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports V30 = DRADEVIO.bt.psa.v3.DataObjectV30
Imports V31 = DRADEVIO.bt.psa.v3.DataObjectV31
Imports V32 = DRADEVIO.bt.psa.v3.DataObjectV32
Imports DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity
Imports V40 = DRADEVIO.bt.psa.v4.DataObjectV40
Imports V401 = DRADEVIO.bt.psa.v4.DataObjectV401
Imports V41 = DRADEVIO.bt.psa.v4.DataObjectV41
Imports V42 = DRADEVIO.bt.psa.v4.DataObjectV42
Imports V421 = DRADEVIO.bt.psa.v4.DataObjectV421
Imports V422 = DRADEVIO.bt.psa.v4.DataObjectV422
Imports V50 = DRADEVIO.bt.psa.v4.DataObjectV50
Imports V51 = DRADEVIO.bt.psa.v4.DataObjectV51
Imports V511s = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports V512s = DRADEVIO.bt.psa.v4.DataObjectV512s
Imports V515s = DRADEVIO.bt.psa.v4.DataObjectV515s
Imports V52 = DRADEVIO.bt.psa.v4.DataObjectV52
Imports V521 = DRADEVIO.bt.psa.v4.DataObjectV521
Imports V53 = DRADEVIO.bt.psa.v4.DataObjectV53
Imports V54 = DRADEVIO.bt.psa.v4.DataObjectV54
Imports V55 = DRADEVIO.bt.psa.v4.DataObjectV55
Imports V60 = DRADEVIO.bt.psa.v4.DataObjectV60
Imports V61 = DRADEVIO.bt.psa.v4.DataObjectV61
Imports V62 = DRADEVIO.bt.psa.v4.DataObjectV62
Imports V63 = DRADEVIO.bt.psa.v4.DataObjectV63
Imports V64 = DRADEVIO.bt.psa.v4.DataObjectV64
Imports V65 = DRADEVIO.bt.psa.v4.DataObjectV65
Imports V66 = DRADEVIO.bt.psa.v4.DataObjectV66
Imports V66s = DRADEVIO.bt.psa.v4.DataObjectV66s
Imports V67 = DRADEVIO.bt.psa.v4.DataObjectV67
Imports V611 = DRADEVIO.bt.psa.v4.DataObjectV611
Imports V612 = DRADEVIO.bt.psa.v4.DataObjectV612
Imports V613 = DRADEVIO.bt.psa.v4.DataObjectV613
Imports V70 = DRADEVIO.bt.psa.v4.DataObjectV70
Imports V71 = DRADEVIO.bt.psa.v4.DataObjectV71
Imports V74 = DRADEVIO.bt.psa.v4.DataObjectV74
Imports V77 = DRADEVIO.bt.psa.v4.DataObjectV77
Imports V79 = DRADEVIO.bt.psa.v4.DataObjectV79
Imports V716 = DRADEVIO.bt.psa.v4.DataObjectV716
Imports V711 = DRADEVIO.bt.psa.v4.DataObjectV711
Imports V345 = DRADEVIO.bt.psa.v4.DataObjectV345
Imports V34 = DRADEVIO.bt.psa.v4.DataObjectV34
Imports V322 = DRADEVIO.bt.psa.v4.DataObjectV322
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.SdkLibV719.ExecutableTask
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports System.Xml

Public Class CHeliosRENNEVOPh21MRPlugin
    Inherits DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AbstractDevicePlugin

#Region "ここは自動生成機能での生成は行われないが実装必須"

    ''' <summary>
    ''' Builds the load control from the current management info and the data, log and help folder
    ''' paths, then lets FirstLoadDeviceSetting decide which form to show.
    ''' </summary>
    Protected Overloads Overrides Function GetDeviceInfoFormImpl() As System.Windows.Forms.Form
        CResource.CreateLogFile("")
        Dim StartControl As New CMfpLoadControl(m_TargetDeviceManagementInfo, DataFolderPath, LogFolderPath, HelpFolderPath, Me, Nothing, False)
        Dim f As System.Windows.Forms.Form = StartControl.FirstLoadDeviceSetting()

        ' The management info is replaced only when a form comes back. The form is cast with CType
        ' to FDeviceView, so a form of any other type throws InvalidCastException here. The
        ' validator is then initialised from the new info's market area, local-file flag and host
        ' address. When no form is returned, both the stored info and the validator keep their
        ' earlier state, and Nothing goes back to the caller.
        If Not f Is Nothing Then
            m_TargetDeviceManagementInfo = CType(f, FDeviceView).TargetDeviceManagementInfo
            Validater.Init(DataFolderPath, m_TargetDeviceManagementInfo.MarketArea, m_TargetDeviceManagementInfo.IsLocalFileManagement, m_TargetDeviceManagementInfo.HostAddress)
        End If

        Return f
    End Function

    ''' <summary>
    ''' Reads the plugin XML on every call. The result is Nothing when that file cannot be read or
    ''' parsed completely.
    ''' </summary>
    Protected Overloads Overrides Function GetTargetKeyCollectionImpl() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CDeviceKeyCollection
        Return GetTargetDeviceCollection()
    End Function

#End Region

    ''' <summary>
    ''' Hands the current management info and help folder to CLocalFileConctol, so saving reflects
    ''' whatever the last form load or admin confirmation stored; the Boolean result is passed
    ''' through unchanged.
    ''' </summary>
    Public Overrides Function SaveLocalFile(ByVal loadFilename As String, ByVal loadCryptoKey As String, ByVal saveFileName As String, ByVal saveCryptoKey As String) As Boolean
        Return CLocalFileConctol.SaveLocalFile(loadFilename, loadCryptoKey, saveFileName, saveCryptoKey, Me.m_TargetDeviceManagementInfo, Me.HelpFolderPath)
    End Function

    Public Overrides Function SetMarketAreaDataSource(ByVal _targetCombobox As System.Windows.Forms.ComboBox) As ArrayList

        ' The three value strings are fixed, while the display texts are looked up from resources.
        ' The list order sets the order shown in the combo box.
        Dim retArray As New ArrayList
        retArray.Add(New CComboBoxListItem("Japan", CResource.GetResource("MarketArea.Japan", "", "")))
        retArray.Add(New CComboBoxListItem("NorthAmerica", CResource.GetResource("MarketArea.NorthAmerica", "", "")))
        retArray.Add(New CComboBoxListItem("Europe", CResource.GetResource("MarketArea.Europe", "", "")))

        ' DataSource is assigned before the member names. WinForms binding then reads the
        ' properties called ValueMember and DisplayMember on each CComboBoxListItem.
        _targetCombobox.DataSource = retArray
        _targetCombobox.ValueMember = "ValueMember"
        _targetCombobox.DisplayMember = "DisplayMember"

        ' The filled list reaches the caller only through the combo box's DataSource; the return
        ' value itself is always Nothing.
        Return Nothing

    End Function

    ''' <summary>
    ''' Checks the password through CConfirmAdminControl, which works from the current management
    ''' info and the log folder; parentForm plays no part.
    ''' </summary>
    Public Overrides Function ConfirmAdmin(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form) As Boolean

        Dim connect As New CConfirmAdminControl(m_TargetDeviceManagementInfo, LogFolderPath, Me)
        Dim RetBoolean As Boolean = connect.Execute(password)
        ' Only a successful confirmation replaces the stored info, with a Copy of what the control
        ' holds afterwards. A failed check leaves the earlier info in place and returns False.
        If RetBoolean = True Then
            m_TargetDeviceManagementInfo = connect.DeviceManagementInfo.Copy
        End If

        Return RetBoolean

    End Function

    ''' <summary>
    ''' Always reports failure, and the stored info is not touched.
    ''' </summary>
    Public Overrides Function ChangeAdminPassword(ByVal oldPassword As String, ByVal newPassword As String, ByVal parentForm As System.Windows.Forms.Form) As Boolean
        'Not implemented
        Return False

    End Function

    ''' <summary>
    ''' Always returns False and assigns neither ByRef output, so outDateTime and outTimeZone keep
    ''' whatever the caller passed in.
    ''' </summary>
    Public Overrides Function GetDeviceDateTime(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form, ByRef outDateTime As Date, ByRef outTimeZone As String) As Boolean
        'Not implemented
        Return False

    End Function

    ''' <summary>
    ''' Always returns False; no argument is read.
    ''' </summary>
    Public Overrides Function ChangeDeviceDateTime(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form, ByVal _SetToLocalPc As Boolean, ByVal _DateTime As System.DateTime, ByVal _TimeZone As String) As Boolean
        'Not Implemented
        Return False

    End Function

    ''' <summary>
    ''' 同梱の旧形式データファイルを新データオブジェクトに変換する
    ''' </summary>
    ''' <param name="fileName">旧形式データファイル名</param>
    ''' <param name="cryptoKey">旧形式データファイルの暗号化キー</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function ConvertToV2DataFormat(ByVal fileName As String, ByVal cryptoKey As String) As DRADEVIO.bt.psa.v2.DataObject.CDevice

        ' The data file is read once. Both the device conversion and the separate DeviceDataB02
        ' conversion below start from this one object.
        Dim V719Device As CDevice = CLocalFileConctol.GetDeviceData(fileName, cryptoKey)

        'For V2Device
        Dim V2Device As DRADEVIO.bt.psa.v2.DataObject.CDevice = V719toV20.CConvertDevice.DeviceToV20(V719Device)
        ' DeviceDataB02 is converted on its own with AppOptionInfo and overwrites whatever
        ' DeviceToV20 put in that property, so this line must stay after the device conversion.
        V2Device.DeviceDataB02 = V719toV20.CConvertDevice.DataDataToV20(V719Device.DeviceDataB02, Me.AppOptionInfo)

        Return V2Device

    End Function

    ''' <summary>
    ''' Reads the file once and returns that device together with every converted form. The
    ''' conversions from V716 down to V50 also pass IsMonoMachine; from V515s onward they take only
    ''' the data and AppOptionInfo.
    ''' </summary>
    Public Overrides Function ConvertToAllDataFormat(ByVal fileName As String, ByVal cryptoKey As String) As DRADEVIO.bt.psa.v2.DataObject.IDevice()

        ' Every conversion from here down to V322 starts from this one object, so a failure
        ' reading the file stops all of them.
        Dim V719Device As CDevice = CLocalFileConctol.GetDeviceData(fileName, cryptoKey)

        'For V716Device
        Dim V716Device As V716.CDevice = V719toV716.CConvertDevice.DevicetoV716(V719Device)
        ' Each step follows one pattern: convert the device object, then replace its DeviceDataB02
        ' with a separately converted copy of the source data. Keep that pairing when adding a
        ' format.
        V716Device.DeviceDataB02 = V719toV716.CConvertDevice.DataDatatoV716(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V711Device
        Dim V711Device As V711.CDevice = V719toV711.CConvertDevice.DevicetoV711(V719Device)
        V711Device.DeviceDataB02 = V719toV711.CConvertDevice.DataDatatoV711(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V79Device
        Dim V79Device As V79.CDevice = V719toV79.CConvertDevice.DevicetoV79(V719Device)
        V79Device.DeviceDataB02 = V719toV79.CConvertDevice.DataDatatoV79(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V77Device
        Dim V77Device As V77.CDevice = V719toV77.CConvertDevice.DevicetoV77(V719Device)
        V77Device.DeviceDataB02 = V719toV77.CConvertDevice.DataDatatoV77(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V74Device
        Dim V74Device As V74.CDevice = V719toV74.CConvertDevice.DevicetoV74(V719Device)
        V74Device.DeviceDataB02 = V719toV74.CConvertDevice.DataDatatoV74(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V71Device
        Dim V71Device As V71.CDevice = V719toV71.CConvertDevice.DevicetoV71(V719Device)
        V71Device.DeviceDataB02 = V719toV71.CConvertDevice.DataDatatoV71(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V70Device
        Dim V70Device As V70.CDevice = V719toV70.CConvertDevice.DevicetoV70(V719Device)
        V70Device.DeviceDataB02 = V719toV70.CConvertDevice.DataDatatoV70(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V613Device
        Dim V613Device As V613.CDevice = V719toV613.CConvertDevice.DevicetoV613(V719Device)
        V613Device.DeviceDataB02 = V719toV613.CConvertDevice.DataDatatoV613(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V612Device
        Dim V612Device As V612.CDevice = V719toV612.CConvertDevice.DevicetoV612(V719Device)
        V612Device.DeviceDataB02 = V719toV612.CConvertDevice.DataDatatoV612(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V611Device
        Dim V611Device As V611.CDevice = V719toV611.CConvertDevice.DevicetoV611(V719Device)
        V611Device.DeviceDataB02 = V719toV611.CConvertDevice.DataDatatoV611(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V67Device
        Dim V67Device As V67.CDevice = V719toV67.CConvertDevice.DevicetoV67(V719Device)
        V67Device.DeviceDataB02 = V719toV67.CConvertDevice.DataDatatoV67(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V66sDevice
        Dim V66sDevice As V66s.CDevice = V719toV66s.CConvertDevice.DevicetoV66s(V719Device)
        V66sDevice.DeviceDataB02 = V719toV66s.CConvertDevice.DataDatatoV66s(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V66Device
        Dim V66Device As V66.CDevice = V719toV66.CConvertDevice.DevicetoV66(V719Device)
        V66Device.DeviceDataB02 = V719toV66.CConvertDevice.DataDatatoV66(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V65Device
        Dim V65Device As V65.CDevice = V719toV65.CConvertDevice.DevicetoV65(V719Device)
        V65Device.DeviceDataB02 = V719toV65.CConvertDevice.DataDatatoV65(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V64Device
        Dim V64Device As V64.CDevice = V719toV64.CConvertDevice.DevicetoV64(V719Device)
        V64Device.DeviceDataB02 = V719toV64.CConvertDevice.DataDatatoV64(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V63Device
        Dim V63Device As V63.CDevice = V719toV63.CConvertDevice.DevicetoV63(V719Device)
        V63Device.DeviceDataB02 = V719toV63.CConvertDevice.DataDatatoV63(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V62Device
        Dim V62Device As V62.CDevice = V719toV62.CConvertDevice.DevicetoV62(V719Device)
        V62Device.DeviceDataB02 = V719toV62.CConvertDevice.DataDatatoV62(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V61Device
        Dim V61Device As V61.CDevice = V719toV61.CConvertDevice.DeviceToV61(V719Device)
        V61Device.DeviceDataB02 = V719toV61.CConvertDevice.DataDataToV61(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V60Device
        Dim V60Device As V60.CDevice = V719toV60.CConvertDevice.DeviceToV60(V719Device)
        V60Device.DeviceDataB02 = V719toV60.CConvertDevice.DataDataToV60(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V55Device
        Dim V55Device As V55.CDevice = V719toV55.CConvertDevice.DeviceToV55(V719Device)
        V55Device.DeviceDataB02 = V719toV55.CConvertDevice.DataDataToV55(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V54Device
        Dim V54Device As V54.CDevice = V719toV54.CConvertDevice.DeviceToV54(V719Device)
        V54Device.DeviceDataB02 = V719toV54.CConvertDevice.DataDataToV54(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V53Device
        Dim V53Device As V53.CDevice = V719toV53.CConvertDevice.DeviceToV53(V719Device)
        V53Device.DeviceDataB02 = V719toV53.CConvertDevice.DataDataToV53(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V521Device
        Dim V521Device As V521.CDevice = V719toV521.CConvertDevice.DeviceToV521(V719Device)
        V521Device.DeviceDataB02 = V719toV521.CConvertDevice.DataDataToV521(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V52Device
        Dim V52Device As V52.CDevice = V719toV52.CConvertDevice.DeviceToV52(V719Device)
        V52Device.DeviceDataB02 = V719toV52.CConvertDevice.DataDataToV52(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V51Device
        Dim V51Device As V51.CDevice = V719toV51.CConvertDevice.DeviceToV51(V719Device)
        V51Device.DeviceDataB02 = V719toV51.CConvertDevice.DataDataToV51(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V50Device
        Dim V50Device As V50.CDevice = V719toV50.CConvertDevice.DeviceToV50(V719Device)
        V50Device.DeviceDataB02 = V719toV50.CConvertDevice.DataDataToV50(V719Device.DeviceDataB02, Me.AppOptionInfo, V719Device.IsMonoMachine)

        'For V515sDevice
        Dim V515sDevice As V515s.CDevice = V719toV515s.CConvertDevice.DevicetoV515s(V719Device)
        ' From here on the data conversions take no IsMonoMachine argument.
        V515sDevice.DeviceDataB02 = V719toV515s.CConvertDevice.DataDatatoV515s(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V512s
        Dim V512sDevice As V512s.CDevice = V719toV512s.CConvertDevice.Devicetov512s(V719Device)
        V512sDevice.DeviceDataB02 = V719toV512s.CConvertDevice.DataDatatov512s(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V511s
        Dim V511sDevice As V511s.CDevice = V719toV511s.CConvertDevice.Devicetov511s(V719Device)
        V511sDevice.DeviceDataB02 = V719toV511s.CConvertDevice.DataDatatov511s(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V422
        Dim V422Device As V422.CDevice = V719toV422.CConvertDevice.DeviceToV422(V719Device)
        V422Device.DeviceDataB02 = V719toV422.CConvertDevice.DataDataToV422(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V421
        Dim V421Device As V421.CDevice = V719toV421.CConvertDevice.DeviceToV421(V719Device)
        V421Device.DeviceDataB02 = V719toV421.CConvertDevice.DataDataToV421(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V42
        Dim V42Device As V42.CDevice = V719toV42.CConvertDevice.DeviceToV42(V719Device)
        V42Device.DeviceDataB02 = V719toV42.CConvertDevice.DataDataToV42(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V41
        Dim V41Device As V41.CDevice = V719toV41.CConvertDevice.DeviceToV41(V719Device)
        V41Device.DeviceDataB02 = V719toV41.CConvertDevice.DataDataToV41(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V401
        Dim V401Device As V401.CDevice = V719toV401.CConvertDevice.DeviceToV401(V719Device)
        V401Device.DeviceDataB02 = V719toV401.CConvertDevice.DataDataToV401(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V345
        Dim V345Device As V345.CDevice = V719toV345.CConvertDevice.DeviceToV345(V719Device)
        V345Device.DeviceDataB02 = V719toV345.CConvertDevice.DataDataToV345(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V34Device
        Dim V34Device As V34.CDevice = V719toV34.CConvertDevice.DeviceToV34(V719Device)
        V34Device.DeviceDataB02 = V719toV34.CConvertDevice.DataDataToV34(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V322Device
        Dim V322Device As V322.CDevice = V719toV322.CConvertDevice.DeviceToV322(V719Device)
        ' V34Device, built above, is the start of a chain: V40 comes from V34, V32 from V40, V31
        ' from V32, and V30 from V31. V23 and V20 both come from V30. Reordering these blocks, or
        ' changing how V34 is built, changes every format after it.
        V322Device.DeviceDataB02 = V719toV322.CConvertDevice.DataDataToV322(V719Device.DeviceDataB02, Me.AppOptionInfo)

        'For V40Device
        Dim V40Device As V40.CDevice = V34toV40.CConvertDevice.DeviceToV40(V34Device)
        ' This step and the later chained data conversions take only the previous format's data,
        ' without AppOptionInfo.
        V40Device.DeviceDataB02 = V34toV40.CConvertDevice.DataDataToV40(V34Device.DeviceDataB02)

        'For V32Device
        Dim V32Device As V32.CDevice = V40toV32.CConvertDevice.DeviceToV32(V40Device)
        V32Device.DeviceDataB02 = V40toV32.CConvertDevice.DataDataToV32(V40Device.DeviceDataB02)

        'For V31Device
        Dim V31Device As V31.CDevice = V32toV31.CConvertDevice.DeviceToV31(V32Device)
        V31Device.DeviceDataB02 = V32toV31.CConvertDevice.DataDataToV31(V32Device.DeviceDataB02)

        'For V30Device
        Dim V30Device As V30.CDevice = V31toV30.CConvertDevice.DeviceToV30(V31Device)
        V30Device.DeviceDataB02 = V31toV30.CConvertDevice.DataDataToV30(V31Device.DeviceDataB02)
        'For V23Device
        Dim V23Device As V23.CDevice = V30toV23.CConvertDevice.DeviceToV23(V30Device)
        ' V23 and V20 are both derived from V30, not from each other.
        V23Device.DeviceDataB02 = V30toV23.CConvertDevice.DataDataToV23(V30Device.DeviceDataB02)

        'For V20Device
        Dim V20Device As DRADEVIO.bt.psa.v2.DataObject.CDevice = V30toV20.CConvertDevice.DeviceToV20(V30Device)
        ' Here V20 comes through the V30 chain, whereas ConvertToV2DataFormat builds its V20
        ' device straight from the file's device. The two methods therefore do not share a
        ' conversion path.
        V20Device.DeviceDataB02 = V30toV20.CConvertDevice.DataDataToV20(V30Device.DeviceDataB02)

        ' The array holds 44 devices. The source device sits at index 0. The chained V40, V32,
        ' V31, V30, V23 and V20 results are placed after V322, so array order does not follow
        ' build order; callers that pick by index depend on this order.
        Return {V719Device, V716Device, V711Device, V79Device, V77Device, V74Device, V71Device, V70Device, V613Device, _
                V612Device, V611Device, V67Device, V66sDevice, V66Device, V65Device, V64Device, V63Device, V62Device, _
                V61Device, V60Device, V55Device, V54Device, V53Device, V521Device, V52Device, V51Device, _
                V50Device, V515sDevice, V512sDevice, V511sDevice, V422Device, V421Device, V42Device, V41Device, V401Device, _
                V345Device, V34Device, V322Device, V40Device, V32Device, V31Device, V30Device, V23Device, V20Device}

    End Function

    ''' <summary>
    ''' レートデータを最後にアクセスしたことを通知する
    ''' </summary>
    ''' <param name="objDeviceManagementInfo">通知するレートデータ</param>
    ''' <remarks></remarks>
    Public Sub NotifyLastAccessDate(ByRef objDeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo)
        ' Records whether any entry was stamped, so the change notification is sent only when
        ' something actually changed.
        Dim bolChanged As Boolean = False
        ' One timestamp is taken up front, so every entry stamped in this call gets the same
        ' value.
        Dim objNow As DateTime = DateTime.Now

        ' 機器情報の更新
        If Not objDeviceManagementInfo.IsLocalFileManagement Then
            objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.DeviceInfo).LastAccessDate = objNow
            bolChanged = True
        End If

        ' レート1の更新
        Dim objLoadConfigRate1 As DeviceManagement.CLoadConfig = objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Rate1)
        ' A rate entry is stamped only when it is set to load and is either expanded or on a
        ' local-file device. Example: local-file management with Rate1 loading under a non-Expand
        ' option stamps Rate1 but not DeviceInfo. A non-local device with the same Rate1 settings
        ' stamps DeviceInfo but not Rate1.
        If objLoadConfigRate1.DoLoad Then
            If objLoadConfigRate1.LoadOption = ELoadOption.Expand OrElse objDeviceManagementInfo.IsLocalFileManagement Then
                objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Rate1).LastAccessDate = objNow
                bolChanged = True
            End If
        End If

        ' レート2の更新
        Dim objLoadConfigRate2 As DeviceManagement.CLoadConfig = objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Rate2)
        If objLoadConfigRate2.DoLoad Then
            If objLoadConfigRate2.LoadOption = ELoadOption.Expand OrElse objDeviceManagementInfo.IsLocalFileManagement Then
                objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.Rate2).LastAccessDate = objNow
                bolChanged = True
            End If
        End If

         ' 管理課金の更新
        Dim objLoadConfigPageControl As DeviceManagement.CLoadConfig = objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.PageControl)
        ' PageControl follows the same DoLoad plus Expand-or-local-file rule as the two rate
        ' entries.
        If objLoadConfigPageControl.DoLoad Then
            If objLoadConfigPageControl.LoadOption = ELoadOption.Expand OrElse objDeviceManagementInfo.IsLocalFileManagement Then
                objDeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.PageControl).LastAccessDate = objNow
                bolChanged = True
            End If
        End If

        ' ユーザー設定の更新
        If bolChanged Then
            NotifyChangeDeviceManagement(objDeviceManagementInfo.Copy)
        End If
    End Sub

    Public Overrides Function GetConfirmAdminWithoutGuiTask() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.IExecutableTask
        ' No task is offered for admin confirmation without a GUI; callers get Nothing.
        Return Nothing
    End Function

    Public Overrides Function GetBulkCopySourceDeviceLoadTask(ByVal LogFileName As String) As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.IExecutableTask

        ' The task gets the log folder, the caller's log file name, the data folder and the
        ' plugin's crypto key.
        Dim task As New CBulkCopySourceDeviceLoadTask(LogFolderPath, LogFileName, DataFolderPath, Me.CryptoKey)
        ' The task holds the Copy taken at this moment. If ConfirmAdmin or the form load later
        ' reassigns the stored info, that replaces the field but not the task's reference.
        task.DeviceManagementInfo = Me.TargetDeviceManagementInfo.Copy

        Return task

    End Function

    ''' <summary>
    ''' Always returns Nothing, so callers must handle a missing task.
    ''' </summary>
    Public Overrides Function GetBulkCopyDestinationConfirm(ByVal LogFileName As String) As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.IExecutableTask
        'Not implemented
        Return Nothing
    End Function

    ''' <summary>
    ''' Always returns Nothing, whatever device is passed.
    ''' </summary>
    Public Overrides Function GetBulkCopyWriteTask(ByVal _device As DRADEVIO.bt.psa.v2.DataObject.CDevice, ByVal LogFileName As String) As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.IExecutableTask
        'Not implemented
        Return Nothing
    End Function


    Public Function GetTargetDeviceCollection() As CDeviceKeyCollection
        Dim retColl As New CDeviceKeyCollection

        ' The file path is StartupPath, then plugins\PSDA\runtime\plugins, then this file name.
        ' GetTargetDeviceColorEnable builds the same path, so the two must change together.
        Dim strXMLName As String = "HeliosRENNEVOPh21MRPlugin.xml"
        Dim strXMLPath As String = Path.Combine(Application.StartupPath, "plugins\PSDA\runtime\plugins")
        Dim strXMLFilePath As String = Path.Combine(strXMLPath, strXMLName)

        ' The collection comes entirely from ReadPluginXml and is Nothing when the XML cannot be
        ' read.
        Return ReadPluginXml(strXMLFilePath)
    End Function

    ''' <summary>
    ''' 指定されたファンクションに対応しているか
    ''' </summary>
    Public Overrides Function CanOperateFunctionEx(ByVal _func As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction, ByVal sysOid As String) As Boolean
        ' Only BulkCopy and BulkCopySource are reported as supported. sysOid plays no part in the
        ' answer.
        Select Case _func
            Case EFunction.BulkCopy, EFunction.BulkCopySource
                Return True
            Case Else
                Return False
        End Select
    End Function


    ''' <summary>
    ''' 適応機種情報ファイル（PLUGIN.xml）を読み込む
    ''' </summary>
    ''' <param name="_FileName">ファイル名</param>
    ''' <returns>適応機種情報/Nothing失敗</returns>
    Private Shared Function ReadPluginXml(ByVal _FileName As String) As CDeviceKeyCollection

        ' Scans the root's SysObjectIds children for SysObjectId elements. Each element yields one
        ' key built from its Id attribute plus a firmware version and display name.
        Dim xmlDocument As New XmlDocument()
        Dim retAdaptModelInfo As New CDeviceKeyCollection()
        Dim modelInfo As CDeviceKey
        ' These values carry over between elements. An element without an Id attribute reuses the
        ' previous element's Id, or the initial value for the first one.
        Dim StrSysObjectId As String = ""
        Dim StrFirmVersion As String = ""
        Dim StrModelName As String = ""
        ' i counts the SysObjectId elements handled so far and is the index used for the paired
        ' FirmwareVersion and DeviceDisplayName lookups.
        Dim i As Integer = 0

        Try
            xmlDocument.Load(_FileName)

            For Each ElemConfig As XmlNode In xmlDocument.DocumentElement.ChildNodes
                If ElemConfig.Name = "SysObjectIds" Then
                    For Each ElemVendorList As XmlNode In ElemConfig.ChildNodes
                        If ElemVendorList.Name = "SysObjectId" Then
                            For Each atr As XmlAttribute In ElemVendorList.Attributes
                                If atr.Name.Equals("Id") Then
                                    StrSysObjectId = atr.InnerText
                                End If
                            Next

                            ' The "//" queries search the whole document, not this element. The
                            ' i-th SysObjectId is paired with the i-th FirmwareVersion and
                            ' DeviceDisplayName anywhere in the file. Example: the second
                            ' SysObjectId (i = 1) takes the second FirmwareVersion in document
                            ' order. So the file must list these nodes in the same order and
                            ' number as the SysObjectId elements.
                            StrFirmVersion = ElemVendorList.SelectNodes("//FirmwareVersion").Item(i).InnerText
                            ' If the file holds fewer matches than i + 1, Item(i) returns Nothing
                            ' and reading InnerText throws. The Catch below then turns that into a
                            ' Nothing result.
                            StrModelName = ElemVendorList.SelectNodes("//DeviceDisplayName").Item(i).InnerText

                            modelInfo = New CDeviceKey(StrSysObjectId, StrFirmVersion, StrModelName)
                            ' A Copy of the new key is what goes into the collection.
                            retAdaptModelInfo.Add(modelInfo.Copy)
                            i = i + 1
                        End If
                    Next
                End If
            Next

        Catch
            ' Any exception, such as a missing file, malformed XML or a missing paired node,
            ' discards the keys read so far. Callers therefore get either every key or Nothing.
            retAdaptModelInfo.Clear()
            retAdaptModelInfo = Nothing
        End Try

        Return retAdaptModelInfo
    End Function
#Region "IsMyDeviceColorType"
    ''' <summary>
    ''' 適応機種情報ファイル（PLUGIN.xml）からプラグイン対応機器のカラータイプを取得
    ''' </summary>
    ''' <returns>指定されたsysobjectIDの機器がカラー機の場合True</returns>
    Public Function IsMyDeviceColorType(ByVal strSysobjectID As String) As Boolean
        ''対応機器情報取得
        Dim htDeviceColorEnable As Hashtable = GetTargetDeviceColorEnable()
        ' If the colour table cannot be read, the device is treated as not colour.
        If htDeviceColorEnable Is Nothing Then
            Return False
        End If

        ' An exact key match is tried first. Otherwise each key is used as a regular expression
        ' anchored at both ends, so a key such as "A.*" matches "AB" but not "XAB".
        If Not htDeviceColorEnable.ContainsKey(strSysobjectID) Then
            ''みつからない場合、"*の場合を検索
            Dim bMatch As Boolean = False
            Dim strKey As String
            Dim returnvalue As Boolean = False
            ' Hashtable enumeration order is not defined. When several pattern keys match, which
            ' one decides the result is not fixed.
            For Each de As DictionaryEntry In htDeviceColorEnable
                strKey = Convert.ToString(de.Key)
                If System.Text.RegularExpressions.Regex.IsMatch(strSysobjectID, "^" + strKey + "$") Then
                    ' Convert.ToBoolean parses the stored text. Text other than True or False
                    ' throws FormatException, and nothing here catches it.
                    returnvalue = Convert.ToBoolean(de.Value)
                    bMatch = True
                End If
                ' The first match ends the search. With no match at all, returnvalue stays False.
                If bMatch = True Then
                    Exit For
                End If
            Next
            Return returnvalue
        Else
            Dim re As String = Convert.ToString(htDeviceColorEnable.Item(strSysobjectID))
            Dim bret As Boolean = False
            ' For an exact match, text that does not parse as a Boolean returns Nothing, which the
            ' Boolean return type turns into False.
            If Boolean.TryParse(re, bret) Then
                Return bret
            Else
                Return Nothing
            End If
        End If
    End Function

    ''' <summary>
    ''' Reads the same plugin file as GetTargetDeviceCollection and returns a table mapping each Id
    ''' to its colour text, or Nothing on failure.
    ''' </summary>
    Public Function GetTargetDeviceColorEnable() As Hashtable
        Dim retHasTablehmID As New Hashtable

        Dim strXMLName As String = "HeliosRENNEVOPh21MRPlugin.xml"
        Dim strXMLPath As String = Path.Combine(Application.StartupPath, "plugins\PSDA\runtime\plugins")
        Dim strXMLFilePath As String = Path.Combine(strXMLPath, strXMLName)

        Return ReadPluginXml2(strXMLFilePath)
    End Function


    ''' <summary>
    ''' 適応機種情報ファイル（PLUGIN.xml）を読み込む
    ''' </summary>
    ''' <param name="_FileName">ファイル名</param>
    ''' <returns>適応機種情報/Nothing失敗</returns>
    Private Shared Function ReadPluginXml2(ByVal _FileName As String) As Hashtable
        ' Walks the same SysObjectIds/SysObjectId structure as ReadPluginXml but stores Id mapped
        ' to colour text as strings. A duplicate Id makes Hashtable.Add throw, so the whole table
        ' becomes Nothing.
        Dim xmlDocument As XmlDocument = New XmlDocument()
        Dim retHashTableHmid As Hashtable = New Hashtable()
        Dim StrSysObjectId As String = ""
        Dim StrColorMachine As String = ""
        ' As in ReadPluginXml, i pairs the i-th SysObjectId with the i-th ColorMachine node found
        ' in the whole document.
        Dim i As Integer = 0

        Try
            xmlDocument.Load(_FileName)

            For Each ElemConfig As XmlNode In xmlDocument.DocumentElement.ChildNodes
                If ElemConfig.Name = "SysObjectIds" Then
                    For Each ElemVendorList As XmlNode In ElemConfig.ChildNodes
                        If ElemVendorList.Name = "SysObjectId" Then
                            'SysObjectIdを取得する
                            For Each atr As XmlAttribute In ElemVendorList.Attributes
                                If atr.Name.Equals("Id") Then
                                    StrSysObjectId = atr.InnerText
                                End If
                            Next
                            'カラータイプ取得
                            If ElemVendorList.SelectNodes("//ColorMachine").Count = 0 Then
                                'カラータイプが指定されていない場合、全てカラー機と扱う
                                StrColorMachine = Boolean.TrueString
                            Else
                                ' This runs only when the file has at least one ColorMachine node;
                                ' with none at all, every entry stores "True". If there are some
                                ' ColorMachine nodes but fewer than SysObjectId elements, Item(i)
                                ' is Nothing and the read fails.
                                StrColorMachine = ElemVendorList.SelectNodes("//ColorMachine").Item(i).InnerText
                            End If
                            'システムオブジェクトIDとカラータイプをHasTableに格納
                            retHashTableHmid.Add(StrSysObjectId, StrColorMachine)
                            i = i + 1
                        End If

                    Next
                End If
            Next
        Catch
            ' Any failure discards entries already added and returns Nothing, which
            ' IsMyDeviceColorType treats as not colour.
            retHashTableHmid.Clear()
            retHashTableHmid = Nothing
        End Try

        Return retHashTableHmid

    End Function

#End Region
End Class
