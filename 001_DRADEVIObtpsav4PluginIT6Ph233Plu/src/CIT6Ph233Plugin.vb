' A device plugin built on AbstractDevicePlugin that loads device settings through a GUI control,
' confirms the admin password, converts a stored local device file into many data-object formats,
' stamps last-access dates, and reads an XML file beside the application to list supported device
' keys and their colour capability. The inherited m_TargetDeviceManagementInfo is the shared
' state: it is replaced after a successful first load or admin confirmation, and later read when
' saving local files and building the bulk-copy source task. Validater is initialised only after
' the first-load form comes back. Several overrides return False or Nothing without doing any
' work.
Imports System.IO
Imports DRADEVIO.bt.psa.v2.Plugin
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

Public Class CIT6Ph233Plugin
  Inherits AbstractDevicePlugin

  ''' <summary>
  ''' Runs the first-load dialog through CMfpLoadControl, seeded with the current management info
  ''' and the data, log and help folders. A returned form means the load went ahead. If the control
  ''' returns Nothing, the management info is left as it was and Validater is not initialised.
  ''' </summary>
  Protected Overrides Function GetDeviceInfoFormImpl() As System.Windows.Forms.Form
    Library.CResource.CreateLogFile("")
    Dim sourceControl As New IT6Ph233Plugin.MainControl.CMfpLoadControl(Me.m_TargetDeviceManagementInfo, Me.DataFolderPath, Me.LogFolderPath, Me.HelpFolderPath, Me, Nothing, False)
    Dim ret As System.Windows.Forms.Form = sourceControl.FirstLoadDeviceSetting()
    If ret IsNot Nothing Then
      ' The cast needs the returned form to be GUI.Main.FDeviceView; any other form type raises
      ' InvalidCastException. The field must be replaced before the next line, because
      ' Validater.Init reads its values from the new info.
      Me.m_TargetDeviceManagementInfo = (CType(ret, GUI.Main.FDeviceView)).TargetDeviceManagementInfo
      IT6Ph233Plugin.Define.Validater.Init(Me.DataFolderPath, Me.m_TargetDeviceManagementInfo.MarketArea, Me.m_TargetDeviceManagementInfo.IsLocalFileManagement, Me.m_TargetDeviceManagementInfo.HostAddress, Me.m_TargetDeviceManagementInfo.SysObjectId)
    End If
    Return ret
  End Function

  ''' <summary>
  ''' Returns whatever GetTargetDeviceCollection returns, which is Nothing when the plugin XML
  ''' cannot be loaded or parsed.
  ''' </summary>
  Protected Overrides Function GetTargetKeyCollectionImpl() As InterfaceDefine.CDeviceKeyCollection
    Return Me.GetTargetDeviceCollection
  End Function


  ''' <summary>
  ''' Delegates the load-and-resave to CLocalFileConctol, passing the current management info and
  ''' the help folder along with both file names and keys.
  ''' </summary>
  Public Overrides Function SaveLocalFile(ByVal loadFilename As String, ByVal loadCryptoKey As String, ByVal saveFileName As String, ByVal saveCryptoKey As String) As Boolean
    Return IT6Ph233Plugin.MainControl.CLocalFileConctol.SaveLocalFile(loadFilename, loadCryptoKey, saveFileName, saveCryptoKey, Me.m_TargetDeviceManagementInfo, Me.HelpFolderPath)
  End Function

  ''' <summary>
  ''' Binds three fixed market areas to the given combobox. The English key is the value and the
  ''' localised resource text is the display. The method always returns Nothing, so the caller can
  ''' reach the list only through the combobox's DataSource.
  ''' </summary>
  Public Overrides Function SetMarketAreaDataSource(ByVal _targetCombobox As System.Windows.Forms.ComboBox) As System.Collections.ArrayList
    Dim itemList As New System.Collections.ArrayList
    itemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Japan", IT6Ph233Plugin.Library.CResource.GetResource("MarketArea.Japan", "", "")))
    itemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("NorthAmerica", IT6Ph233Plugin.Library.CResource.GetResource("MarketArea.NorthAmerica", "", "")))
    itemList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Europe", IT6Ph233Plugin.Library.CResource.GetResource("MarketArea.Europe", "", "")))
    _targetCombobox.DataSource = itemList
    ' These strings name the CComboBoxListItem properties the combobox reads for each entry's
    ' value and its displayed text.
    _targetCombobox.ValueMember = "ValueMember"
    _targetCombobox.DisplayMember = "DisplayMember"
    Return Nothing
  End Function

  ''' <summary>
  ''' Confirms the password through CConfirmAdminControl; parentForm is not used. Only on success is
  ''' the control's management info copied back into the plugin, so a failed attempt leaves the
  ''' existing info untouched.
  ''' </summary>
  Public Overrides Function ConfirmAdmin(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form) As Boolean
    Dim sourceControl As IT6Ph233Plugin.MainControl.CConfirmAdminControl
    sourceControl = New IT6Ph233Plugin.MainControl.CConfirmAdminControl(Me.m_TargetDeviceManagementInfo, Me.LogFolderPath, Me)
    Dim ret As Boolean = sourceControl.Execute(password)
    If ret Then
      Me.m_TargetDeviceManagementInfo = sourceControl.DeviceManagementInfo.Copy()
    End If
    Return ret
  End Function
  ''' <summary>
  ''' Always reports failure without contacting the device.
  ''' </summary>
  Public Overrides Function ChangeAdminPassword(ByVal oldPassword As String, ByVal newPassword As String, ByVal parentForm As System.Windows.Forms.Form) As Boolean
    Return False
  End Function
  ''' <summary>
  ''' Always returns False, and neither ByRef output is assigned, so the caller's outDateTime and
  ''' outTimeZone keep the values they held before the call.
  ''' </summary>
  Public Overrides Function GetDeviceDateTime(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form, ByRef outDateTime As System.DateTime, ByRef outTimeZone As String) As Boolean
    Return False
  End Function
  ''' <summary>
  ''' Always returns False; none of the arguments are read.
  ''' </summary>
  Public Overrides Function ChangeDeviceDateTime(ByVal password As String, ByVal parentForm As System.Windows.Forms.Form, ByVal _SetToLocalPc As Boolean, ByVal _DateTime As System.DateTime, ByVal _TimeZone As String) As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Loads the file into the V751 object and converts it in two steps. DeviceToV20 builds the
  ''' device, then its DeviceDataB02 is replaced by a separate data conversion that also takes
  ''' AppOptionInfo.
  ''' </summary>
  Public Overrides Function ConvertToV2DataFormat(ByVal fileName As String, ByVal cryptoKey As String) As DRADEVIO.bt.psa.v2.DataObject.CDevice
    Dim device_V751 As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice = IT6Ph233Plugin.MainControl.CLocalFileConctol.GetDeviceData(fileName, cryptoKey)
    Dim device_V20 As DRADEVIO.bt.psa.v2.DataObject.CDevice = DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV20.CConvertDevice.DeviceToV20(device_V751)
    device_V20.DeviceDataB02 = DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V751toV20.CConvertDevice.DataDataToV20(device_V751.DeviceDataB02, Me.AppOptionInfo)
    Return device_V20
  End Function

  ''' <summary>
  ''' Reads the file once into a V751 object and derives every other format from it. Most formats
  ''' are converted straight from deviceV751. The oldest ones are chained from earlier results
  ''' further down, so the order of the blocks matters.
  ''' </summary>
  Public Overrides Function ConvertToAllDataFormat(ByVal fileName As String, ByVal cryptoKey As String) As DRADEVIO.bt.psa.v2.DataObject.IDevice()
    Dim deviceV751 As DataObjectV751.CDevice = IT6Ph233Plugin.MainControl.CLocalFileConctol.GetDeviceData(fileName, cryptoKey)

    ' Each block follows one pattern: convert the device object, then overwrite its DeviceDataB02
    ' with the result of the matching data converter. From V745 down to V50, that converter also
    ' receives AppOptionInfo and the source's IsMonoMachine flag.
    Dim deviceV745 As DataObjectV745.CDevice = DataConvertV751.UnityToUnity.V751toV745.CConvertDevice.DevicetoV745(deviceV751)
    deviceV745.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV745.CConvertDevice.DataDatatoV745(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV742 As DataObjectV742.CDevice = DataConvertV751.UnityToUnity.V751toV742.CConvertDevice.DevicetoV742(deviceV751)
    deviceV742.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV742.CConvertDevice.DataDatatoV742(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV734 As DataObjectV734.CDevice = DataConvertV751.UnityToUnity.V751toV734.CConvertDevice.DevicetoV734(deviceV751)
    deviceV734.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV734.CConvertDevice.DataDatatoV734(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV727 As DataObjectV727.CDevice
    deviceV727 = DataConvertV751.UnityToUnity.V751toV727.CConvertDevice.DevicetoV727(deviceV751)
    deviceV727.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV727.CConvertDevice.DataDatatoV727(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV722 As DataObjectV722.CDevice
    deviceV722 = DataConvertV751.UnityToUnity.V751toV722.CConvertDevice.DevicetoV722(deviceV751)
    deviceV722.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV722.CConvertDevice.DataDatatoV722(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV719 As DataObjectV719.CDevice
    deviceV719 = DataConvertV751.UnityToUnity.V751toV719.CConvertDevice.DevicetoV719(deviceV751)
    deviceV719.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV719.CConvertDevice.DataDatatoV719(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV716 As DataObjectV716.CDevice
    deviceV716 = DataConvertV751.UnityToUnity.V751toV716.CConvertDevice.DevicetoV716(deviceV751)
    deviceV716.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV716.CConvertDevice.DataDatatoV716(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV711 As DataObjectV711.CDevice
    deviceV711 = DataConvertV751.UnityToUnity.V751toV711.CConvertDevice.DevicetoV711(deviceV751)
    deviceV711.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV711.CConvertDevice.DataDatatoV711(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)


    Dim deviceV79 As DataObjectV79.CDevice = DataConvertV751.UnityToUnity.V751toV79.CConvertDevice.DevicetoV79(deviceV751)
    deviceV79.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV79.CConvertDevice.DataDatatoV79(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV77 As DataObjectV77.CDevice = DataConvertV751.UnityToUnity.V751toV77.CConvertDevice.DevicetoV77(deviceV751)
    deviceV77.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV77.CConvertDevice.DataDatatoV77(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV74 As DataObjectV74.CDevice = DataConvertV751.UnityToUnity.V751toV74.CConvertDevice.DevicetoV74(deviceV751)
    deviceV74.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV74.CConvertDevice.DataDatatoV74(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV71 As DataObjectV71.CDevice = DataConvertV751.UnityToUnity.V751toV71.CConvertDevice.DevicetoV71(deviceV751)
    deviceV71.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV71.CConvertDevice.DataDatatoV71(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV70 As DataObjectV70.CDevice = DataConvertV751.UnityToUnity.V751toV70.CConvertDevice.DevicetoV70(deviceV751)
    deviceV70.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV70.CConvertDevice.DataDatatoV70(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV613 As DataObjectV613.CDevice = DataConvertV751.UnityToUnity.V751toV613.CConvertDevice.DevicetoV613(deviceV751)
    deviceV613.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV613.CConvertDevice.DataDatatoV613(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV612 As DataObjectV612.CDevice = DataConvertV751.UnityToUnity.V751toV612.CConvertDevice.DevicetoV612(deviceV751)
    deviceV612.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV612.CConvertDevice.DataDatatoV612(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV611 As DataObjectV611.CDevice = DataConvertV751.UnityToUnity.V751toV611.CConvertDevice.DevicetoV611(deviceV751)
    deviceV611.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV611.CConvertDevice.DataDatatoV611(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV67 As DataObjectV67.CDevice = DataConvertV751.UnityToUnity.V751toV67.CConvertDevice.DevicetoV67(deviceV751)
    deviceV67.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV67.CConvertDevice.DataDatatoV67(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV66s As DataObjectV66s.CDevice = DataConvertV751.UnityToUnity.V751toV66s.CConvertDevice.DevicetoV66s(deviceV751)
    deviceV66s.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV66s.CConvertDevice.DataDatatoV66s(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV66 As DataObjectV66.CDevice = DataConvertV751.UnityToUnity.V751toV66.CConvertDevice.DevicetoV66(deviceV751)
    deviceV66.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV66.CConvertDevice.DataDatatoV66(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV65 As DataObjectV65.CDevice = DataConvertV751.UnityToUnity.V751toV65.CConvertDevice.DevicetoV65(deviceV751)
    deviceV65.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV65.CConvertDevice.DataDatatoV65(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV64 As DataObjectV64.CDevice = DataConvertV751.UnityToUnity.V751toV64.CConvertDevice.DevicetoV64(deviceV751)
    deviceV64.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV64.CConvertDevice.DataDatatoV64(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV63 As DataObjectV63.CDevice = DataConvertV751.UnityToUnity.V751toV63.CConvertDevice.DevicetoV63(deviceV751)
    deviceV63.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV63.CConvertDevice.DataDatatoV63(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV62 As DataObjectV62.CDevice = DataConvertV751.UnityToUnity.V751toV62.CConvertDevice.DevicetoV62(deviceV751)
    deviceV62.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV62.CConvertDevice.DataDatatoV62(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV61 As DataObjectV61.CDevice = DataConvertV751.UnityToUnity.V751toV61.CConvertDevice.DeviceToV61(deviceV751)
    deviceV61.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV61.CConvertDevice.DataDataToV61(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV60 As DataObjectV60.CDevice = DataConvertV751.UnityToUnity.V751toV60.CConvertDevice.DeviceToV60(deviceV751)
    deviceV60.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV60.CConvertDevice.DataDataToV60(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV55 As DataObjectV55.CDevice = DataConvertV751.UnityToUnity.V751toV55.CConvertDevice.DeviceToV55(deviceV751)
    deviceV55.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV55.CConvertDevice.DataDataToV55(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV54 As DataObjectV54.CDevice = DataConvertV751.UnityToUnity.V751toV54.CConvertDevice.DeviceToV54(deviceV751)
    deviceV54.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV54.CConvertDevice.DataDataToV54(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV53 As DataObjectV53.CDevice = DataConvertV751.UnityToUnity.V751toV53.CConvertDevice.DeviceToV53(deviceV751)
    deviceV53.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV53.CConvertDevice.DataDataToV53(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV521 As DataObjectV521.CDevice = DataConvertV751.UnityToUnity.V751toV521.CConvertDevice.DeviceToV521(deviceV751)
    deviceV521.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV521.CConvertDevice.DataDataToV521(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV52 As DataObjectV52.CDevice = DataConvertV751.UnityToUnity.V751toV52.CConvertDevice.DeviceToV52(deviceV751)
    deviceV52.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV52.CConvertDevice.DataDataToV52(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV51 As DataObjectV51.CDevice = DataConvertV751.UnityToUnity.V751toV51.CConvertDevice.DeviceToV51(deviceV751)
    deviceV51.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV51.CConvertDevice.DataDataToV51(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    Dim deviceV50 As DataObjectV50.CDevice = DataConvertV751.UnityToUnity.V751toV50.CConvertDevice.DeviceToV50(deviceV751)
    deviceV50.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV50.CConvertDevice.DataDataToV50(deviceV751.DeviceDataB02, Me.AppOptionInfo, deviceV751.IsMonoMachine)

    ' From V515s down to V322, the data converters take only AppOptionInfo; IsMonoMachine is not
    ' passed.
    Dim deviceV515s As DataObjectV515s.CDevice = DataConvertV751.UnityToUnity.V751toV515s.CConvertDevice.DevicetoV515s(deviceV751)
    deviceV515s.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV515s.CConvertDevice.DataDatatoV515s(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV512s As DataObjectV512s.CDevice = DataConvertV751.UnityToUnity.V751toV512s.CConvertDevice.Devicetov512s(deviceV751)
    deviceV512s.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV512s.CConvertDevice.DataDatatov512s(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV511s As DataObjectV511s.CDevice = DataConvertV751.UnityToUnity.V751toV511s.CConvertDevice.Devicetov511s(deviceV751)
    deviceV511s.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV511s.CConvertDevice.DataDatatov511s(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV422 As DataObjectV422.CDevice = DataConvertV751.UnityToUnity.V751toV422.CConvertDevice.DeviceToV422(deviceV751)
    deviceV422.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV422.CConvertDevice.DataDataToV422(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV421 As DataObjectV421.CDevice = DataConvertV751.UnityToUnity.V751toV421.CConvertDevice.DeviceToV421(deviceV751)
    deviceV421.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV421.CConvertDevice.DataDataToV421(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV42 As DataObjectV42.CDevice = DataConvertV751.UnityToUnity.V751toV42.CConvertDevice.DeviceToV42(deviceV751)
    deviceV42.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV42.CConvertDevice.DataDataToV42(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV41 As DataObjectV41.CDevice = DataConvertV751.UnityToUnity.V751toV41.CConvertDevice.DeviceToV41(deviceV751)
    deviceV41.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV41.CConvertDevice.DataDataToV41(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV401 As DataObjectV401.CDevice = DataConvertV751.UnityToUnity.V751toV401.CConvertDevice.DeviceToV401(deviceV751)
    deviceV401.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV401.CConvertDevice.DataDataToV401(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV345 As DataObjectV345.CDevice = DataConvertV751.UnityToUnity.V751toV345.CConvertDevice.DeviceToV345(deviceV751)
    deviceV345.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV345.CConvertDevice.DataDataToV345(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV34 As DataObjectV34.CDevice = DataConvertV751.UnityToUnity.V751toV34.CConvertDevice.DeviceToV34(deviceV751)
    deviceV34.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV34.CConvertDevice.DataDataToV34(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    Dim deviceV322 As DataObjectV322.CDevice = DataConvertV751.UnityToUnity.V751toV322.CConvertDevice.DeviceToV322(deviceV751)
    deviceV322.DeviceDataB02 = DataConvertV751.UnityToUnity.V751toV322.CConvertDevice.DataDataToV322(deviceV751.DeviceDataB02, Me.AppOptionInfo)

    ' V40 is built from deviceV34, not from deviceV751, and its data converter takes no
    ' AppOptionInfo. The V34 block above must therefore run first.
    Dim deviceV40 As DataObjectV40.CDevice = DataConvertV751.UnityToUnity.V34toV40.CConvertDevice.DeviceToV40(deviceV34)
    deviceV40.DeviceDataB02 = DataConvertV751.UnityToUnity.V34toV40.CConvertDevice.DataDataToV40(deviceV34.DeviceDataB02)

    ' Stepwise chain V40 to V32 to V31 to V30, where each step reads the previous step's output.
    ' Moving any of these blocks above its source would use an unassigned variable.
    Dim deviceV32 As DRADEVIO.bt.psa.v3.DataObjectV32.CDevice = DataConvertV751.UnityToUnity.V40toV32.CConvertDevice.DeviceToV32(deviceV40)
    deviceV32.DeviceDataB02 = DataConvertV751.UnityToUnity.V40toV32.CConvertDevice.DataDataToV32(deviceV40.DeviceDataB02)

    Dim deviceV31 As DRADEVIO.bt.psa.v3.DataObjectV31.CDevice = DataConvertV751.UnityToUnity.V32toV31.CConvertDevice.DeviceToV31(deviceV32)
    deviceV31.DeviceDataB02 = DataConvertV751.UnityToUnity.V32toV31.CConvertDevice.DataDataToV31(deviceV32.DeviceDataB02)

    Dim deviceV30 As DRADEVIO.bt.psa.v3.DataObjectV30.CDevice = DataConvertV751.UnityToUnity.V31toV30.CConvertDevice.DeviceToV30(deviceV31)
    deviceV30.DeviceDataB02 = DataConvertV751.UnityToUnity.V31toV30.CConvertDevice.DataDataToV30(deviceV31.DeviceDataB02)

    ' V23 and V20 both branch from deviceV30 rather than from one another.
    Dim deviceV23 As DRADEVIO.bt.psa.v2.DataObjectV23.CDevice = DataConvertV751.UnityToUnity.V30toV23.CConvertDevice.DeviceToV23(deviceV30)
    deviceV23.DeviceDataB02 = DataConvertV751.UnityToUnity.V30toV23.CConvertDevice.DataDataToV23(deviceV30.DeviceDataB02)

    Dim deviceV20 As DRADEVIO.bt.psa.v2.DataObject.CDevice = DataConvertV751.UnityToUnity.V30toV20.CConvertDevice.DeviceToV20(deviceV30)
    deviceV20.DeviceDataB02 = DataConvertV751.UnityToUnity.V30toV20.CConvertDevice.DataDataToV20(deviceV30.DeviceDataB02)
    ' The array holds the source V751 object first, then each converted object in the order built
    ' above, 50 elements in all. It is not sorted by version: V40 and its chain come after V322.
    ' Any caller that reads by position depends on this order.
    Return New DRADEVIO.bt.psa.v2.DataObject.IDevice() {deviceV751, deviceV745, deviceV742, deviceV734, deviceV727, deviceV722, deviceV719, deviceV716, deviceV711, deviceV79, deviceV77, deviceV74, deviceV71, deviceV70, deviceV613, deviceV612, deviceV611, deviceV67, deviceV66s, deviceV66, deviceV65, deviceV64, deviceV63, deviceV62, deviceV61, deviceV60, deviceV55, deviceV54, deviceV53, deviceV521, deviceV52, deviceV51, deviceV50, deviceV515s, deviceV512s, deviceV511s, deviceV422, deviceV421, deviceV42, deviceV41, deviceV401, deviceV345, deviceV34, deviceV322, deviceV40, deviceV32, deviceV31, deviceV30, deviceV23, deviceV20}
  End Function


  ''' <summary>
  ''' Stamps last-access dates in place on the ByRef management info. DevicePermission is stamped
  ''' only when the device is not under local-file management. AddressBook, BookMark and Setting are
  ''' stamped when their DoLoad is True and either their LoadOption is FunctionOnly or management is
  ''' by local file. For example, under local-file management with AddressBook DoLoad True,
  ''' AddressBook is stamped whatever its option, and a notification follows.
  ''' </summary>
  Public Sub NotifyLastAccessDate(ByRef objDeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo)

    Dim doNotify As Boolean = False

    'For Silk system, LAD for Permission-List create function must be also notified.
    Dim notifyTime As System.DateTime = DateTime.Now

    If objDeviceManagementInfo.IsLocalFileManagement = False Then
      'Device LAD(permission list) should be notified if the system is CentreWare.
      objDeviceManagementInfo.LoadConfigList.ItemByFunction(InterfaceDefine.CEnumDefine.EFunction.DevicePermission).LastAccessDate = notifyTime
      doNotify = True
    End If

    ' With network management and an AddressBook LoadOption other than FunctionOnly, this entry is
    ' skipped. The DevicePermission stamp above has already set doNotify in that case.
    Dim targetLoadConfig As InterfaceDefine.DeviceManagement.CLoadConfig = objDeviceManagementInfo.LoadConfigList.ItemByFunction(InterfaceDefine.CEnumDefine.EFunction.AddressBook)
    If (targetLoadConfig.DoLoad = True) Then
      If (targetLoadConfig.LoadOption = InterfaceDefine.CEnumDefine.ELoadOption.FunctionOnly) OrElse _
         (objDeviceManagementInfo.IsLocalFileManagement = True) Then
        objDeviceManagementInfo.LoadConfigList.ItemByFunction(InterfaceDefine.CEnumDefine.EFunction.AddressBook).LastAccessDate = notifyTime
        doNotify = True
      End If
    End If


    ' The BookMark and Setting branches do not set doNotify. Their stamps reach
    ' NotifyChangeDeviceManagement only when the DevicePermission or AddressBook branch also
    ' fired.
    Dim targetLoadConfig2 As InterfaceDefine.DeviceManagement.CLoadConfig = objDeviceManagementInfo.LoadConfigList.ItemByFunction(InterfaceDefine.CEnumDefine.EFunction.BookMark)
    If (targetLoadConfig2.DoLoad = True) Then
      If (targetLoadConfig2.LoadOption = InterfaceDefine.CEnumDefine.ELoadOption.FunctionOnly) OrElse _
         (objDeviceManagementInfo.IsLocalFileManagement = True) Then
        objDeviceManagementInfo.LoadConfigList.ItemByFunction(InterfaceDefine.CEnumDefine.EFunction.BookMark).LastAccessDate = notifyTime
      End If
    End If

    Dim targetLoadConfig3 As InterfaceDefine.DeviceManagement.CLoadConfig = objDeviceManagementInfo.LoadConfigList.ItemByFunction(InterfaceDefine.CEnumDefine.EFunction.Setting)
    If (targetLoadConfig3.DoLoad = True) Then
      If (targetLoadConfig3.LoadOption = InterfaceDefine.CEnumDefine.ELoadOption.FunctionOnly) OrElse _
         (objDeviceManagementInfo.IsLocalFileManagement = True) Then
        objDeviceManagementInfo.LoadConfigList.ItemByFunction(InterfaceDefine.CEnumDefine.EFunction.Setting).LastAccessDate = notifyTime
      End If
    End If

    ' The notification receives the result of Copy() rather than the caller's own object.
    If doNotify Then
      Me.NotifyChangeDeviceManagement(objDeviceManagementInfo.Copy())
    End If
  End Sub

  ''' <summary>
  ''' Returns Nothing, so callers must handle the absence of a GUI-less confirm task.
  ''' </summary>
  Public Overrides Function GetConfirmAdminWithoutGuiTask() As InterfaceDefine.IExecutableTask
    Return Nothing
  End Function

  ''' <summary>
  ''' Builds the bulk-copy source load task from the log, data and crypto settings and hands it a
  ''' copy of the current target management info. Updates made to the info after this call therefore
  ''' do not reach the task.
  ''' </summary>
  Public Overrides Function GetBulkCopySourceDeviceLoadTask(ByVal LogFileName As String) As InterfaceDefine.IExecutableTask
    Dim task As New SdkLibV751.ExecutableTask.CBulkCopySourceDeviceLoadTask(Me.LogFolderPath, LogFileName, Me.DataFolderPath, Me.CryptoKey)
    task.DeviceManagementInfo = Me.TargetDeviceManagementInfo.Copy()
    Return task
  End Function
  ''' <summary>
  ''' Returns Nothing; this plugin supplies no destination confirmation task.
  ''' </summary>
  Public Overrides Function GetBulkCopyDestinationConfirm(ByVal LogFileName As String) As InterfaceDefine.IExecutableTask
    Return Nothing
  End Function
  ''' <summary>
  ''' Returns Nothing regardless of the device given; no write task is produced.
  ''' </summary>
  Public Overrides Function GetBulkCopyWriteTask(ByVal _device As DRADEVIO.bt.psa.v2.DataObject.CDevice, ByVal LogFileName As String) As InterfaceDefine.IExecutableTask
    Return Nothing
  End Function

  ''' <summary>
  ''' Reads the supported device keys from IT6Ph233Plugin.xml under the application's runtime
  ''' plugins folder. The file is read again on every call, and the result is Nothing on any read or
  ''' parse failure.
  ''' </summary>
  Public Function GetTargetDeviceCollection() As CDeviceKeyCollection
    Dim cols As New CDeviceKeyCollection
    Return CIT6Ph233Plugin.ReadPluginXml(Path.Combine(Application.StartupPath, "plugins\PSDA\runtime\plugins") & "\IT6Ph233Plugin.xml")
  End Function

  ''' <summary>
  ''' Only MakeOEMModel and MarketArea are reported as operable; sysOid is ignored and every other
  ''' function returns False.
  ''' </summary>
  Public Overrides Function CanOperateFunctionEx(ByVal _func As InterfaceDefine.CEnumDefine.EFunction, ByVal sysOid As String) As Boolean
    Select Case _func
      Case InterfaceDefine.CEnumDefine.EFunction.MakeOEMModel
        Return True
      Case InterfaceDefine.CEnumDefine.EFunction.MarketArea
        Return True
      Case Else
        Return False
    End Select
  End Function

  ''' <summary>
  ''' Every function is operable by default. BookMark and CopySettingEnvActionlist are refused when
  ''' sysOid satisfies either IsSparrow_1_2_SFP_Device or IsSparrowBK_SFP_0. Select Case does not
  ''' fall through, so a Case that does not return goes on to the final Return True.
  ''' </summary>
  Public Overrides Function CanOperateFunction(ByVal _func As InterfaceDefine.CEnumDefine.EFunction, ByVal sysOid As String) As Boolean
    Select Case _func
      Case InterfaceDefine.CEnumDefine.EFunction.BookMark
        If DataObjectV751.CDevice.IsSparrow_1_2_SFP_Device(sysOid) OrElse DataObjectV751.CDevice.IsSparrowBK_SFP_0(sysOid) Then
          Return False
        End If

      Case InterfaceDefine.CEnumDefine.EFunction.CopySettingEnvActionlist
        If DataObjectV751.CDevice.IsSparrow_1_2_SFP_Device(sysOid) OrElse DataObjectV751.CDevice.IsSparrowBK_SFP_0(sysOid) Then
          Return False
        End If

    End Select

    Return True
  End Function


  ''' <summary>
  ''' Walks the root's SysObjectIds elements and each SysObjectId child, taking its Id attribute.
  ''' FirmwareVersion and DeviceDisplayName are found with an absolute "//" XPath, which selects
  ''' every such element in the whole document regardless of nesting. The i-th SysObjectId is then
  ''' paired with the i-th of each by document order.
  ''' </summary>
  Private Shared Function ReadPluginXml(ByVal _FileName As String) As CDeviceKeyCollection
    Const XMLSYSTEM_EL_NAME_SYSOBJECTIDS As String = "SysObjectIds"
    Const XMLSYSTEM_EL_NAME_SYSOBJECTID As String = "SysObjectId"
    Const XML_EL_NAME_FIRMWAREVERSION As String = "FirmwareVersion"
    Const XML_EL_NAME_DEVICEDISPLAYNAME As String = "DeviceDisplayName"
    Const ATTRIBUTE_ID As String = "Id"
    Dim systemFileDoc As New Xml.XmlDocument
    Dim cols As New CDeviceKeyCollection
    Dim dk As InterfaceDefine.CDeviceKey
    Dim sysObjectId As String = ""
    Dim firmwareVersion As String = ""
    Dim deviceDisplayName As String = ""
    ' i counts SysObjectId elements across all SysObjectIds groups, because it is never reset
    ' between groups. It is the index into the document-wide node lists.
    Dim i As Integer = 0
    Try
      systemFileDoc.Load(_FileName)
      For Each el As System.Xml.XmlNode In systemFileDoc.DocumentElement.ChildNodes
        If el.Name = XMLSYSTEM_EL_NAME_SYSOBJECTIDS Then
          For Each el2 As Xml.XmlNode In el.ChildNodes
            If el2.Name = XMLSYSTEM_EL_NAME_SYSOBJECTID Then
              For Each item As Xml.XmlAttribute In el2.Attributes
                If item.Name.Equals(ATTRIBUTE_ID) Then
                  ' If a SysObjectId has no Id attribute, sysObjectId keeps the value from the
                  ' previous entry, since the variable lives outside the loop.
                  sysObjectId = item.InnerText
                End If
              Next
              ' Example: the third SysObjectId in the file (i = 2) takes the third FirmwareVersion
              ' in the file. If there are fewer FirmwareVersion elements than that, Item(i)
              ' returns Nothing and reading InnerText throws, which is caught below.
              firmwareVersion = el2.SelectNodes("//" & XML_EL_NAME_FIRMWAREVERSION).Item(i).InnerText
              deviceDisplayName = el2.SelectNodes("//" & XML_EL_NAME_DEVICEDISPLAYNAME).Item(i).InnerText
              dk = New InterfaceDefine.CDeviceKey(sysObjectId, firmwareVersion, deviceDisplayName)
              cols.Add(dk.Copy())
              i = i + 1
            End If
          Next
        End If
      Next
    Catch
      cols.Clear()
      cols = Nothing
    End Try
    Return cols
  End Function


  Public Function IsMyDeviceColorType(ByVal strSysobjectID As String) As Boolean
    Dim targetSysObjectIdList As Hashtable = Me.GetTargetDeviceColorEnable()
    ' Nothing means the XML could not be read; every ID is then treated as not colour.
    If targetSysObjectIdList Is Nothing Then
      Return False
    End If

    If targetSysObjectIdList.ContainsKey(strSysobjectID) = False Then
      Dim bFindKey As Boolean = False
      Dim key As String
      Dim value As Boolean = False
      ' Hashtable enumeration order is not defined. When several patterns match, which entry
      ' decides is not fixed.
      For Each item As DictionaryEntry In targetSysObjectIdList
        key = Convert.ToString(item.Key)
        If System.Text.RegularExpressions.Regex.IsMatch(strSysobjectID, ("^" + key + "$")) Then
          ' Convert.ToBoolean on a string accepts only True or False text (case-insensitive) and
          ' throws FormatException on other text. This differs from the TryParse path below.
          value = Convert.ToBoolean(item.Value)
          bFindKey = True
        End If

        If bFindKey Then
          Exit For
        End If
      Next

      Return value
    End If

    ' An exact-key value that Boolean.TryParse cannot read yields False instead of an exception.
    Dim value2 As String = Convert.ToString(targetSysObjectIdList(strSysobjectID))
    Dim result As Boolean = False
    If Boolean.TryParse(value2, result) Then
      Return result
    End If

    Return False
  End Function


  ''' <summary>
  ''' Reads the sysObjectID to colour-flag table from the same plugin XML on every call. The result
  ''' is Nothing on failure.
  ''' </summary>
  Public Function GetTargetDeviceColorEnable() As System.Collections.Hashtable
    Dim cols As New System.Collections.Hashtable

    Return CIT6Ph233Plugin.ReadPluginXml2(Path.Combine(Application.StartupPath, "plugins\PSDA\runtime\plugins") & "\IT6Ph233Plugin.xml")
  End Function

  ''' <summary>
  ''' Same walk as ReadPluginXml, but maps each Id to the text of the i-th ColorMachine element in
  ''' the document, found with the absolute "//" XPath. If the document has no ColorMachine at all,
  ''' every ID maps to "True". Values are stored as strings and parsed later by IsMyDeviceColorType.
  ''' </summary>
  Private Shared Function ReadPluginXml2(ByVal _FileName As String) As System.Collections.Hashtable
    Const XMLSYSTEM_EL_NAME_SYSOBJECTIDS As String = "SysObjectIds"
    Const XMLSYSTEM_EL_NAME_SYSOBJECTID As String = "SysObjectId"
    Const XML_EL_NAME_COLORMACHINE As String = "ColorMachine"
    Const ATTRIBUTE_ID As String = "Id"

    Dim systemFileDoc As New Xml.XmlDocument
    Dim cols As New System.Collections.Hashtable
    Dim sysObjectId As String = ""
    Dim enableColorType As String = ""
    Dim i As Integer = 0
    Try
      systemFileDoc.Load(_FileName)
      For Each el As System.Xml.XmlNode In systemFileDoc.DocumentElement.ChildNodes
        If el.Name = XMLSYSTEM_EL_NAME_SYSOBJECTIDS Then
          For Each el2 As Xml.XmlNode In el.ChildNodes
            If el2.Name = XMLSYSTEM_EL_NAME_SYSOBJECTID Then
              For Each item As Xml.XmlAttribute In el2.Attributes
                If item.Name.Equals(ATTRIBUTE_ID) Then
                  sysObjectId = item.InnerText
                End If
              Next

              Dim nodes As Xml.XmlNodeList = el2.SelectNodes("//" & XML_EL_NAME_COLORMACHINE)
              ' "True" is the default only when ColorMachine is absent from the entire document.
              ' If some are present but fewer than the SysObjectId entries, Item(i) returns
              ' Nothing, the read throws, and the whole table becomes Nothing.
              If nodes.Count = 0 Then
                enableColorType = Boolean.TrueString
              Else
                enableColorType = el2.SelectNodes("//" & XML_EL_NAME_COLORMACHINE).Item(i).InnerText
              End If

              ' Hashtable.Add throws on a duplicate Id, so a repeated SysObjectId makes the whole
              ' result Nothing through the Catch below.
              cols.Add(sysObjectId, enableColorType)
              i = i + 1
            End If
          Next
        End If
      Next
    Catch
      cols.Clear()
      cols = Nothing
    End Try
    Return cols
  End Function


  ''' <summary>
  ''' Sets no fields of its own; everything used by the methods above comes from the base class.
  ''' </summary>
  Public Sub New()
    MyBase.New()
  End Sub


End Class
