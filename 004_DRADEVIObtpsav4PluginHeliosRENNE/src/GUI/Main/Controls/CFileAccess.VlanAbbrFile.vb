' Loads an address book of abbreviated entries from an external file into the VLAN data of a
' device, and returns an empty string on success or a message resource key on failure or cancel. A
' v2 request runs a first import through the parent form. If that import reports NG, the result is
' searched for device data under each known data-object version key; the first match is converted
' to the V719 layout and flattened into one Hashtable per entry, and the V40 import controller
' runs a second pass over those rows. When the final status is OK, the rows are rebuilt into CAbbr
' objects. Option dialogs and send-mode conversions may then apply before
' Utility.CAbbr.AddressAbbr receives the rows together with the device's existing collection.
Option Strict On
Option Explicit On
Option Infer Off

Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV40
Imports f2 = DRADEVIO.bt.psa.v2
Imports f3 = DRADEVIO.bt.psa.v3
Imports f4 = DRADEVIO.bt.psa.v4


Namespace GUI.Main.Controls
  Partial Public Class CFileAccess

    ''' <summary>
    ''' 入力したデバイスより、外部ファイルのアドレス帳の情報を読み込む
    ''' </summary>
    ''' <param name="intListStartRowCount">読み込んだデータを何行目から表示するかを指定</param>
    ''' <param name="intListSelectRowCount">読み込んだデータの表示件数を指定</param>
    ''' <param name="intSelectRow">何行目から読み込むかを指定</param>
    ''' <param name="oAppOption">オプション情報</param>
    ''' <param name="objDeviceInfo">デバイス情報</param>
    ''' <returns>ロードのステータス</returns>
    Public Function LoadVLANAbbrFromFile(ByVal intListStartRowCount As Integer, ByVal intListSelectRowCount As Integer, ByRef objDeviceInfo As DataObjectV719.CDevice, _
                                         ByVal intSelectRow As Integer, ByVal oAppOption As v2.Plugin.InterfaceDefine.AppOption.CAppOption) As String
      ' The v2 request and result drive the first import pass. The V3 pair carries the same data
      ' into the second pass through CFileImportController.
      Dim oRequest As New v2.Library.FileImportLib.Data.CRequest
      Dim oResult As v2.Library.FileImportLib.Data.CResult
      Dim oRequestV3 As New Data.CRequest
      ' oResultV3 starts empty and is filled from oResult by SetV3DataObject. Its Status then
      ' selects the branch in the first Select and, after any second pass, the outcome in the
      ' second Select.
      Dim oResultV3 As New Data.CResult
      Dim oCFileImportController As New CFileImportController
      ' intList is the row index handed to AddressAbbr. It stays 0 unless the controller reports a
      ' selected-row limit, in which case it takes intSelectRow.
      Dim intList As Integer = 0
      ' An empty message ID is the success value returned to the caller. Every failure or cancel
      ' path below overwrites it with a resource key.
      Dim strMessageID As String = ""

      ' The flag passed to setCommonSetting is the result of comparing the device's MarketArea
      ' string with "Japan". Any other value, including an empty one, passes False.
      Call Me.setCommonSetting(oRequest.CommonSetting, objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")

      ' No import limit is set, but the start row and row count from the caller are still placed
      ' on the request.
      oRequest.ImportLimitSetting.Limit = f2.Library.FileImportLib.Constant.Fixed.ELimit.Non
      oRequest.ImportLimitSetting.ListStartRowCount = intListStartRowCount
      oRequest.ImportLimitSetting.ListSelectRowCount = intListSelectRowCount
      ' Address selects the address-book item for the v2 import.
      oRequest.ImportItem = f2.Library.FileImportLib.Constant.Fixed.EImportItem.Address

      ' The allowed send modes follow what the parameter info reports for this device. The Smb
      ' check is made with an empty second argument.
      oRequest.AbbrRequestItems.SendModeOptions.Email = Me.myParameterInfo.IsSupportEmail(objDeviceInfo)
      oRequest.AbbrRequestItems.SendModeOptions.Smb = Me.myParameterInfo.IsSupportSmb(objDeviceInfo, "")
      oRequest.AbbrRequestItems.AutoChange = False

      ' The device key becomes the request's version key. If it is Nothing or empty when the NG
      ' path finishes, the second pass is skipped and the status becomes FileFormatError.
      oRequest.VersionKey = objDeviceInfo.Key

      ' The parent form performs the first import. oResult holds its status and any device objects
      ' that the later ContainsDevice and GetDevice calls look up by key.
      oResult = Me.myParentForm.FileImportExecute(oRequest)

      ' The v2 request and result are copied into the V3 objects before the PKI flag is set. This
      ' way the V40 controller sees both the original settings and whether PKI mode is running.
      oRequestV3.SetV3DataObject(oRequest)
      oResultV3.SetV3DataObject(oResult)
      oRequestV3.IsPKIMode = myParentForm.PKIModeRuning

      ' Each data-object version gets one empty CDevice. Its Key is used to probe oResult, and its
      ' data section holds the copied file data before conversion. Every branch writes its
      ' converted output into oDeviceV719V.
      Dim oDeviceV2 As New f2.DataObjectV23.CDevice
      Dim oDeviceV401 As New f4.DataObjectV401.CDevice
      Dim oDeviceV719V As New DataObjectV719.CDevice
      Dim oDeviceV716 As New f4.DataObjectV716.CDevice
      Dim oDeviceV711 As New f4.DataObjectV711.CDevice
      Dim oDeviceV79 As New f4.DataObjectV79.CDevice
      Dim oDeviceV77 As New f4.DataObjectV77.CDevice
      Dim oDeviceV74 As New f4.DataObjectV74.CDevice
      Dim oDeviceV71 As New f4.DataObjectV71.CDevice
      Dim oDeviceV70 As New f4.DataObjectV70.CDevice
      Dim oDeviceV613 As New f4.DataObjectV613.CDevice
      Dim oDeviceV612 As New f4.DataObjectV612.CDevice
      Dim oDeviceV611 As New f4.DataObjectV611.CDevice
      Dim oDeviceV67 As New f4.DataObjectV67.CDevice
      Dim oDeviceV66s As New f4.DataObjectV66s.CDevice
      Dim oDeviceV66 As New f4.DataObjectV66.CDevice
      Dim oDeviceV65 As New f4.DataObjectV65.CDevice
      Dim oDeviceV64 As New f4.DataObjectV64.CDevice
      Dim oDeviceV63 As New f4.DataObjectV63.CDevice
      Dim oDeviceV62 As New f4.DataObjectV62.CDevice
      Dim oDeviceV61 As New f4.DataObjectV61.CDevice
      Dim oDeviceV60 As New f4.DataObjectV60.CDevice
      Dim oDeviceV55 As New f4.DataObjectV55.CDevice
      Dim oDeviceV54 As New f4.DataObjectV54.CDevice
      Dim oDeviceV422 As New f4.DataObjectV422.CDevice
      Dim oDeviceV421 As New f4.DataObjectV421.CDevice
      Dim oDeviceV42 As New f4.DataObjectV42.CDevice
      Dim oDeviceV41 As New f4.DataObjectV41.CDevice
      Dim oDeviceV345 As New f4.DataObjectV345.CDevice
      Dim oDeviceV34 As New f4.DataObjectV34.CDevice
      Dim oDeviceV3221 As New f4.DataObjectV322.CDevice
      Dim oDeviceV40 As New f4.DataObjectV40.CDevice
      Dim oDeviceV32 As New f3.DataObjectV32.CDevice
      Dim oDeviceV31 As New f3.DataObjectV31.CDevice
      Dim oDeviceV30 As New f3.DataObjectV30.CDevice
      Dim oDeviceV53 As New f4.DataObjectV53.CDevice
      Dim oDeviceV521 As New f4.DataObjectV521.CDevice
      Dim oDeviceV52 As New f4.DataObjectV52.CDevice
      Dim oDeviceV51 As New f4.DataObjectV51.CDevice
      Dim oDeviceV50 As New f4.DataObjectV50.CDevice
      Dim oDeviceV515s As New f4.DataObjectV515s.CDevice
      Dim oDeviceV512s As New f4.DataObjectV512s.CDevice
      Dim oDeviceV511s As New f4.DataObjectV511s.CDevice


      ' Only NG and OK are handled here. Any other first-pass status skips both branches and
      ' reaches the message mapping below unchanged.
      Select Case oResultV3.Status
        Case f3.Library.FileImportLibV40.Constant.Fixed.EStatus.NG
          ' The caller's own device key is tried first. A file already in the V719 layout needs no
          ' converter, so its entries are flattened inline here instead of through MakeAbbrHash.
          If oResult.ContainsDevice(objDeviceInfo.Key) Then
            ' The cast assumes the device stored under the caller's key is a V719 CDevice. Only
            ' its DeviceDataB02VLAN section is taken, through Copy.
            oDeviceV719V.DeviceDataB02VLAN = CType(oResult.GetDevice(objDeviceInfo.Key), DataObjectV719.CDevice).DeviceDataB02VLAN.Copy
            For Each objAbbr As DataObjectV719.Device.Address.CAbbr In oDeviceV719V.DeviceDataB02VLAN.Address.AbbrCollection
              ' A fresh Hashtable keyed by EAbbrKey is built for each entry. Rows in this form are
              ' what the V40 controller consumes and returns in
              ' oResultV3.DeviceData.AbbrCollection.
              Dim oHash As New Hashtable

              ' The stored send-mode string is upper-cased before comparison, so the match ignores
              ' case. For example, "Smb" becomes "SMB" and maps to ESendMode.Smb. Any mode other
              ' than email or SMB, such as fax, maps to ESendMode.Non.
              If objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "EMAIL" Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Email)
              ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "SMB" Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Smb)
              Else
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Non)
              End If
              ' The entry number and name are copied as they are, so the row keeps the entry's
              ' original position and label for the controller.
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.AbbrNo, objAbbr.AbbrNo)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Name, objAbbr.Name)
              ' The address fields of every send mode are copied whatever the entry's own mode is.
              ' Each row therefore carries the same key set, apart from the PKI rule below.
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.MailAddress, objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Fax, objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.IFax, objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderPath, objAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderFullPath, objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
              ' While PKI mode is running, the SMB login name and password keys are left out of
              ' the row. Reading a missing key from a Hashtable gives Nothing, which the rebuild
              ' below turns into an empty string through Convert.ToString.
              If myParentForm.PKIModeRuning = False Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.LoginName, objAbbr.SendConfiguration.AddressInfo.SmbMode.User)
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Password, objAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
              End If

              ' The FTP and direct-IP fax fields are copied unconditionally, so a row for an email
              ' entry still carries empty or default FTP values.
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPServer, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPFolder, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPLoginName, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPPassword, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxDirectHost, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxDirectPortNo, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)

              ' The WebDAV address, folder and credentials go into their own keys, apart from the
              ' FTP keys above.
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVServer, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVFolder, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVLoginName, objAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVPassword, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)

              ' The IP fax settings cover the line, transmission method, direct address and port,
              ' SIP user name and connection mode. The direct-port key set above is separate from
              ' these.
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_LineSet, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_TransMethod, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Direct_AddressURI, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Direct_Port, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Server_SipName, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_ConnMode, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)

              ' The edit flag and search key are carried so that the controller and the rebuild
              ' step can read them back from the row.
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.EditFlag, objAbbr.EditFlag)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SearchKey, objAbbr.SearchKey)
              ' The entry object itself is stored under AbbrObject. For bin files the rebuild step
              ' adds this object directly instead of building a new CAbbr from the row's fields.
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.AbbrObject, objAbbr)
              ' Rows are appended in the order of the source collection, so the controller
              ' receives the entries in file order.
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)

            Next
          ElseIf oResult.ContainsDevice(oDeviceV716.Key) Then
            oDeviceV716.DeviceDataB02VLAN = CType(oResult.GetDevice(oDeviceV716.Key), DataObjectV716.CDevice).DeviceDataB02VLAN.Copy
            ' The V716 converter receives the application options and the device's IsMonoMachine
            ' flag, so its output can depend on both.
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V716toV719.CConvertDevice.DataDatatoV719(oDeviceV716.DeviceDataB02VLAN, oAppOption, objDeviceInfo.IsMonoMachine)
            ' MakeAbbrHash builds the rows from the converted device. Each row is then appended to
            ' the V40 request exactly like the inline rows above.
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV711.Key) Then
            ' V711 follows the same copy, convert and append steps as V716 above.
            oDeviceV711.DeviceDataB02VLAN = CType(oResult.GetDevice(oDeviceV711.Key), DataObjectV711.CDevice).DeviceDataB02VLAN.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V711toV719.CConvertDevice.DataDatatoV719(oDeviceV711.DeviceDataB02VLAN, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next


          ElseIf oResult.ContainsDevice(oDeviceV79.Key) Then
            ' V79 follows the same pattern. Only the version key, the source type and the
            ' converter differ.
            oDeviceV79.DeviceDataB02VLAN = CType(oResult.GetDevice(oDeviceV79.Key), DataObjectV79.CDevice).DeviceDataB02VLAN.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V79toV719.CConvertDevice.DataDatatoV719(oDeviceV79.DeviceDataB02VLAN, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV77.Key) Then
            oDeviceV77.DeviceDataB02VLAN = CType(oResult.GetDevice(oDeviceV77.Key), DataObjectV77.CDevice).DeviceDataB02VLAN.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V77toV719.CConvertDevice.DataDatatoV719(oDeviceV77.DeviceDataB02VLAN, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV74.Key) Then
            oDeviceV74.DeviceDataB02VLAN = CType(oResult.GetDevice(oDeviceV74.Key), DataObjectV74.CDevice).DeviceDataB02VLAN.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V74toV719.CConvertDevice.DataDatatoV719(oDeviceV74.DeviceDataB02VLAN, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV71.Key) Then
            oDeviceV71.DeviceDataB02VLAN = CType(oResult.GetDevice(oDeviceV71.Key), DataObjectV71.CDevice).DeviceDataB02VLAN.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V71toV719.CConvertDevice.DataDatatoV719(oDeviceV71.DeviceDataB02VLAN, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV70.Key) Then
            oDeviceV70.DeviceDataB02VLAN = CType(oResult.GetDevice(oDeviceV70.Key), DataObjectV70.CDevice).DeviceDataB02VLAN.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V70toV719.CConvertDevice.DataDatatoV719(oDeviceV70.DeviceDataB02VLAN, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV613.Key) Then
            oDeviceV613.DeviceDataB02VLAN = CType(oResult.GetDevice(oDeviceV613.Key), DataObjectV613.CDevice).DeviceDataB02VLAN.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V613toV719.CConvertDevice.DataDatatoV719(oDeviceV613.DeviceDataB02VLAN, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV612.Key) Then
            ' From V612 downward the source section is DeviceDataB02 rather than
            ' DeviceDataB02VLAN. The converters still write into the target's DeviceDataB02VLAN.
            oDeviceV612.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV612.Key), DataObjectV612.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V612toV719.CConvertDevice.DataDatatoV719(oDeviceV612.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV611.Key) Then
            oDeviceV611.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV611.Key), DataObjectV611.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V611toV719.CConvertDevice.DataDatatoV719(oDeviceV611.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV67.Key) Then
            oDeviceV67.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV67.Key), DataObjectV67.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V67toV719.CConvertDevice.DataDatatoV719(oDeviceV67.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV66s.Key) Then
            oDeviceV66s.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV66s.Key), DataObjectV66s.CDevice).DeviceDataB02.Copy
            ' The V66s key is tested before the V66 key. If both were present in oResult, the V66s
            ' branch would win.
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V66stoV719.CConvertDevice.DataDatatoV719(oDeviceV66s.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV66.Key) Then
            oDeviceV66.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV66.Key), DataObjectV66.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V66toV719.CConvertDevice.DataDatatoV719(oDeviceV66.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV65.Key) Then
            oDeviceV65.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV65.Key), DataObjectV65.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V65toV719.CConvertDevice.DataDatatoV719(oDeviceV65.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV64.Key) Then
            oDeviceV64.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV64.Key), DataObjectV64.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V64toV719.CConvertDevice.DataDatatoV719(oDeviceV64.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV63.Key) Then
            oDeviceV63.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV63.Key), DataObjectV63.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V63toV719.CConvertDevice.DataDatatoV719(oDeviceV63.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV62.Key) Then
            oDeviceV62.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV62.Key), DataObjectV62.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V62toV719.CConvertDevice.DataDatatoV719(oDeviceV62.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV61.Key) Then
            oDeviceV61.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV61.Key), DataObjectV61.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V61toV719.CConvertDevice.DataDatatoV719(oDeviceV61.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV60.Key) Then
            oDeviceV60.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV60.Key), DataObjectV60.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V60toV719.CConvertDevice.DataDatatoV719(oDeviceV60.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV55.Key) Then
            oDeviceV55.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV55.Key), DataObjectV55.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V55toV719.CConvertDevice.DataDatatoV719(oDeviceV55.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV54.Key) Then
            oDeviceV54.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV54.Key), DataObjectV54.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V54toV719.CConvertDevice.DataDatatoV719(oDeviceV54.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV53.Key) Then
            oDeviceV53.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV53.Key), DataObjectV53.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V53toV719.CConvertDevice.DataDatatoV719(oDeviceV53.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV521.Key) Then
            oDeviceV521.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV521.Key), DataObjectV521.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V521toV719.CConvertDevice.DataDatatoV719(oDeviceV521.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV52.Key) Then
            oDeviceV52.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV52.Key), DataObjectV52.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V52toV719.CConvertDevice.DataDatatoV719(oDeviceV52.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV51.Key) Then
            oDeviceV51.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV51.Key), DataObjectV51.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V51toV719.CConvertDevice.DataDatatoV719(oDeviceV51.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV50.Key) Then
            oDeviceV50.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV50.Key), DataObjectV50.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V50toV719.CConvertDevice.DataDatatoV719(oDeviceV50.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV515s.Key) Then
            ' The V515s, V512s and V511s keys are tested after V50. A result holding only one of
            ' them falls through the earlier branches to its own.
            oDeviceV515s.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV515s.Key), DataObjectV515s.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V515stoV719.CConvertDevice.DataDatatoV719(oDeviceV515s.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV512s.Key) Then
            oDeviceV512s.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV512s.Key), DataObjectV512s.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V512stoV719.CConvertDevice.DataDatatoV719(oDeviceV512s.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV511s.Key) Then
            oDeviceV511s.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV511s.Key), DataObjectV511s.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V511stoV719.CConvertDevice.DataDatatoV719(oDeviceV511s.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV422.Key) Then
            oDeviceV422.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV422.Key), DataObjectV422.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V422toV719.CConvertDevice.DataDatatoV719(oDeviceV422.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV421.Key) Then
            oDeviceV421.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV421.Key), DataObjectV421.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V421toV719.CConvertDevice.DataDatatoV719(oDeviceV421.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV42.Key) Then
            oDeviceV42.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV42.Key), DataObjectV42.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V42toV719.CConvertDevice.DataDatatoV719(oDeviceV42.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV41.Key) Then
            oDeviceV41.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV41.Key), DataObjectV41.CDevice).DeviceDataB02.Copy
            ' The V41 converter is called without the IsMonoMachine argument. The same holds for
            ' V401, V34, V40, V32 and V31 below.
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V41toV719.CConvertDevice.DataDatatoV719(oDeviceV41.DeviceDataB02, oAppOption)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV401.Key) Then
            oDeviceV401.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV401.Key), DataObjectV401.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V401toV719.CConvertDevice.DataDatatoV719(oDeviceV401.DeviceDataB02, oAppOption)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next

          ElseIf oResult.ContainsDevice(oDeviceV345.Key) Then
            ' V345 is tested after V401 and before V34. Its converter again receives
            ' IsMonoMachine.
            oDeviceV345.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV345.Key), DataObjectV345.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V345toV719.CConvertDevice.DataDatatoV719(oDeviceV345.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV34.Key) Then
            oDeviceV34.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV34.Key), DataObjectV34.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V34toV719.CConvertDevice.DataDatatoV719(oDeviceV34.DeviceDataB02, oAppOption)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV3221.Key) Then
            ' The variable named oDeviceV3221 holds a V322 device, and its key selects this
            ' branch.
            oDeviceV3221.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV3221.Key), DataObjectV322.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V322toV719.CConvertDevice.DataDatatoV719(oDeviceV3221.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV40.Key) Then
            oDeviceV40.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV40.Key), DataObjectV40.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V40toV719.CConvertDevice.DataDatatoV719(oDeviceV40.DeviceDataB02, oAppOption)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV32.Key) Then
            ' The V32, V31 and V30 objects come from the v3 namespace rather than v4. Their cast
            ' targets are written with the f3 prefix accordingly.
            oDeviceV32.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV32.Key), f3.DataObjectV32.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V32toV719.CConvertDevice.DataDatatoV719(oDeviceV32.DeviceDataB02, oAppOption)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV31.Key) Then
            oDeviceV31.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV31.Key), f3.DataObjectV31.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V31toV719.CConvertDevice.DataDatatoV719(oDeviceV31.DeviceDataB02, oAppOption)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV30.Key) Then
            oDeviceV30.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV30.Key), f3.DataObjectV30.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V30toV719.CConvertDevice.DataDatatoV719(oDeviceV30.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each oHash As Hashtable In MakeAbbrHash(oDeviceV719V).AbbrCollection
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)
            Next
          ElseIf oResult.ContainsDevice(oDeviceV2.Key) Then
            ' The V23 data is converted with the V23 converter. Its rows are then built inline,
            ' like the first branch, rather than through MakeAbbrHash.
            oDeviceV2.DeviceDataB02 = CType(oResult.GetDevice(oDeviceV2.Key), f2.DataObjectV23.CDevice).DeviceDataB02.Copy
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V23toV719.CConvertDevice.DataDatatoV719(oDeviceV2.DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine)
            For Each objAbbr As DataObjectV719.Device.Address.CAbbr In oDeviceV719V.DeviceDataB02VLAN.Address.AbbrCollection
              Dim oHash As New Hashtable

              If objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "EMAIL" Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Email)
              ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "SMB" Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Smb)
              Else
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Non)
              End If
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.AbbrNo, objAbbr.AbbrNo)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Name, objAbbr.Name)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.MailAddress, objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Fax, objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.IFax, objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderPath, objAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderFullPath, objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
              If myParentForm.PKIModeRuning = False Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.LoginName, objAbbr.SendConfiguration.AddressInfo.SmbMode.User)
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Password, objAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
              End If

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPServer, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPFolder, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPLoginName, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPPassword, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxDirectHost, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxDirectPortNo, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVServer, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVFolder, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVLoginName, objAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVPassword, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_LineSet, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_TransMethod, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Direct_AddressURI, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Direct_Port, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Server_SipName, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_ConnMode, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.EditFlag, objAbbr.EditFlag)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SearchKey, objAbbr.SearchKey)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.AbbrObject, objAbbr)
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)

            Next
          ElseIf oResult.ContainsDevice(oResult.DataObject.Key) Then
            ' Copy is applied to the converter's output before it is stored in the target device.
            oDeviceV719V.DeviceDataB02VLAN = DataConvertV719.UnityToUnity.V20toV719.CConvertDevice.DataDatatoV719(CType(oResult.GetDevice(oResult.DataObject.Key), v2.DataObject.CDevice).DeviceDataB02, oAppOption, objDeviceInfo.IsMonoMachine).Copy
            For Each objAbbr As DataObjectV719.Device.Address.CAbbr In oDeviceV719V.DeviceDataB02VLAN.Address.AbbrCollection
              Dim oHash As New Hashtable

              ' The same case-insensitive mapping applies here: the strings "EMAIL" and "SMB" get
              ' their own codes and everything else maps to Non.
              If objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "EMAIL" Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Email)
              ElseIf objAbbr.SendConfiguration.AddressInfo.SendMode.ToUpper = "SMB" Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Smb)
              Else
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SendMode, f3.Library.FileImportLibV40.Constant.Fixed.ESendMode.Non)
              End If
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.AbbrNo, objAbbr.AbbrNo)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Name, objAbbr.Name)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.MailAddress, objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Fax, objAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.IFax, objAbbr.SendConfiguration.AddressInfo.IfaxMode.ToInfo)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderPath, objAbbr.SendConfiguration.AddressInfo.SmbMode.Host)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FolderFullPath, objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder)
              If myParentForm.PKIModeRuning = False Then
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.LoginName, objAbbr.SendConfiguration.AddressInfo.SmbMode.User)
                oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.Password, objAbbr.SendConfiguration.AddressInfo.SmbMode.Password)
              End If

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPServer, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Address)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPFolder, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Folder)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPLoginName, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.User)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FTPPassword, objAbbr.SendConfiguration.AddressInfo.FtpServerMode.Password)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxDirectHost, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxDirectPortNo, objAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVServer, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Address)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVFolder, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Folder)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVLoginName, objAbbr.SendConfiguration.AddressInfo.WebDavMode.User)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.WebDAVPassword, objAbbr.SendConfiguration.AddressInfo.WebDavMode.Password)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_LineSet, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.LineSetting)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_TransMethod, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Direct_AddressURI, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.IPAddressURI)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Direct_Port, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod.PortNumber)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_Server_SipName, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod.SipUserName)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.FaxIP_ConnMode, objAbbr.SendConfiguration.AddressInfo.IPFaxT38.ConnectionMode)

              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.EditFlag, objAbbr.EditFlag)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.SearchKey, objAbbr.SearchKey)
              oHash.Add(f3.Library.FileImportLibV40.Constant.Fixed.EAbbrKey.AbbrObject, objAbbr)
              oRequestV3.ImportData.DeviceData.AbbrCollection.Add(oHash)

            Next

          End If

          ' This runs after the ElseIf chain whether or not any branch matched. If no branch
          ' matched, the controller still executes, with an empty row collection, as long as a
          ' version key is present.
          If oRequest.VersionKey Is Nothing OrElse "".Equals(oRequest.VersionKey) Then
            oResultV3.Status = Constant.Fixed.EStatus.FileFormatError
          Else
            ' The controller's result replaces oResultV3 entirely, so its Status, LimitListSelect,
            ' FileClass and DeviceData come from the second pass.
            oResultV3 = oCFileImportController.Execute(oRequestV3)
          End If
        Case f3.Library.FileImportLibV40.Constant.Fixed.EStatus.OK
          ' On a first-pass OK, the v2 data object is converted into oDeviceV719V.DeviceDataVLAN.
          ' oResultV3 keeps the status copied from oResult, so the second Select also takes its OK
          ' branch.
          oDeviceV719V.DeviceDataVLAN = DataConvertV719.UnityToUnity.V20toV719.CConvertDevice.DataDatatoV719(oResult.DataObject.DeviceData, oAppOption, objDeviceInfo.IsMonoMachine).Copy()
      End Select
      ' This new device collects the rebuilt entries that are handed to AddressAbbr. It is
      ' separate from oDeviceV719V, which served only as the conversion target.
      Dim oDeviceV719 As New DataObjectV719.CDevice
      ' Only the OK case merges entries into the device. Every other listed status just chooses a
      ' message key.
      Select Case oResultV3.Status
        Case Constant.Fixed.EStatus.OK
          ' If LimitListSelect is Select, the caller's intSelectRow becomes the start row for
          ' AddressAbbr. Non, or any value not listed, leaves intList at 0.
          Select Case oResultV3.LimitListSelect
            Case f3.Library.FileImportLibV40.Constant.Fixed.ELimitListSelect.Non
              intList = 0
            Case f3.Library.FileImportLibV40.Constant.Fixed.ELimitListSelect.Select
              intList = intSelectRow
          End Select

          ' These flags record whether any row uses one of the send-mode codes checked below. They
          ' decide whether the import option dialog is shown.
          Dim optFTPProxy As Boolean = False
          Dim optFTPPASV As Boolean = False
          Dim optWebDAVProxy As Boolean = False
          Dim optWebDAVSSL As Boolean = False

          For Each oHash As Hashtable In oResultV3.DeviceData.AbbrCollection
            ' The row's SendMode is read as an integer. A missing key gives Nothing, which
            ' Convert.ToInt32 turns into 0. Code 13 sets the FTP proxy flag, 14 the FTP PASV flag,
            ' 1 the WebDAV proxy flag and 15 the WebDAV SSL flag. Across several rows the flags
            ' accumulate: rows coded 13 and 15 set two of them.
            Select Case Convert.ToInt32(oHash(Constant.Fixed.EAbbrKey.SendMode))
              Case 13
                optFTPProxy = True
              Case 14
                optFTPPASV = True
              Case 1
                optWebDAVProxy = True
              Case 15
                optWebDAVSSL = True
            End Select
          Next


          ' The dialog appears only when at least one flag is set and the file class is not a bin
          ' file. The Or operators evaluate all four flags before the And with the bin-file test.
          If (optFTPProxy Or optFTPPASV Or optWebDAVProxy Or optWebDAVSSL) And IsLoadedBinFile(oResultV3.FileClass) = False Then
            Dim oFFileImportOptionSetting As New FFileImportOptionSetting(myParameterInfo, optFTPProxy, optFTPPASV, optWebDAVProxy, optWebDAVSSL)
            ' The dialog receives the four flags so it can offer the matching options. Choosing
            ' anything but OK cancels the whole load.
            If oFFileImportOptionSetting.ShowDialog(Me.myParentForm) = System.Windows.Forms.DialogResult.OK Then

              ' The selected model type and the FTP and WebDAV choices are read into locals scoped
              ' to this block.
              Dim DeviceType As DataObjectV719.Device.Common.CEnumDefine.TargetModelType = oFFileImportOptionSetting.DeviceType
              Dim FtpPASV As DataObjectV719.Device.Common.CEnumDefine.UsePassiveModeType = oFFileImportOptionSetting.FtpPASV
              Dim FtpProxy As DataObjectV719.Device.Common.CEnumDefine.UseProxyType = oFFileImportOptionSetting.FtpProxy
              Dim WebDAVSsl As DataObjectV719.Device.Common.CEnumDefine.UseProxyType = oFFileImportOptionSetting.WebDAVSsl
              Dim WebDAVProxy As DataObjectV719.Device.Common.CEnumDefine.UseProxyType = oFFileImportOptionSetting.WebDAVProxy
            Else
              strMessageID = "Message_CancelDataLoad"
              ' Exit Select leaves the Select on oResultV3.Status, so no entries are rebuilt or
              ' merged and the cancel key is returned.
              Exit Select
            End If
          End If


          ' Rows are turned back into CAbbr objects in controller order. Non-bin files get a new
          ' default entry filled from the row, while bin files reuse the CAbbr stored under
          ' AbbrObject.
          For Each oHash As Hashtable In oResultV3.DeviceData.AbbrCollection
            Dim objAbbr As New DataObjectV719.Device.Address.CAbbr
            If IsLoadedBinFile(oResultV3.FileClass) = False Then
              ' Defaults are applied before any field is set, so fields the row does not supply
              ' keep the values that SetDefault(True) assigns.
              objAbbr.SetDefault(True)
              objAbbr.Name = Convert.ToString(oHash.Item(Constant.Fixed.EAbbrKey.Name))
              ' Code 0 produces an email entry with the MailAddress value. Code 2 produces an SMB
              ' entry with host, folder, user and password; a row without credentials, as in PKI
              ' mode, yields empty strings for those two. Any other code keeps the default send
              ' mode and sets only name and search key. For example, a row with code 2 and
              ' FolderPath "srv" gives SmbMode.Host "srv".
              If (Convert.ToInt32(oHash.Item(Constant.Fixed.EAbbrKey.SendMode)) = 0) Then
                objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
                objAbbr.SendConfiguration.AddressInfo.EmailMode.ToInfo = Convert.ToString(oHash.Item(Constant.Fixed.EAbbrKey.MailAddress))
              ElseIf (2 = Convert.ToInt32(oHash.Item(Constant.Fixed.EAbbrKey.SendMode))) Then
                objAbbr.SendConfiguration.AddressInfo.SendMode = "Smb"
                objAbbr.SendConfiguration.AddressInfo.SmbMode.Host = Convert.ToString(oHash.Item(Constant.Fixed.EAbbrKey.FolderPath))
                objAbbr.SendConfiguration.AddressInfo.SmbMode.Folder = Convert.ToString(oHash.Item(Constant.Fixed.EAbbrKey.FolderFullPath))
                objAbbr.SendConfiguration.AddressInfo.SmbMode.User = Convert.ToString(oHash.Item(Constant.Fixed.EAbbrKey.LoginName))
                objAbbr.SendConfiguration.AddressInfo.SmbMode.Password = Convert.ToString(oHash.Item(Constant.Fixed.EAbbrKey.Password))
              End If
              ' The search key is set for every non-bin entry, whichever send-mode branch was
              ' taken above.
              objAbbr.SearchKey = Convert.ToString(oHash.Item(Constant.Fixed.EAbbrKey.SearchKey))
              oDeviceV719.DeviceDataVLAN.Address.AbbrCollection.Add(objAbbr)
            Else
              ' The bin-file path casts the stored object back to a V719 CAbbr. That entry keeps
              ' every field it had before flattening, including the SMB credentials omitted from
              ' rows in PKI mode.
              oDeviceV719.DeviceDataVLAN.Address.AbbrCollection.Add(CType(oHash(Constant.Fixed.EAbbrKey.AbbrObject), DataObjectV719.Device.Address.CAbbr))
            End If
          Next

          ' For any market area other than JP, the rebuilt entries pass through ConvertItemData
          ' before the fax and PKI steps and the merge.
          If objDeviceInfo.WhatIsMyMarketArea <> DataObjectV719.Device.Common.CEnumDefine.MarketAreaType.JP Then
            Utility.CAbbr.ConvertItemData(oDeviceV719.DeviceDataVLAN.Address.AbbrCollection)
          End If

          ' The fax option dialog requires all of these conditions: the file class is neither Hdd
          ' nor Bin, the device's network fax is of SIP type, and at least one entry exists whose
          ' first element uses Fax mode. Only element 0 is examined. The Count test comes before
          ' the index through AndAlso, so an empty collection never reaches AbbrCollection(0).
          If oResultV3.FileClass <> f3.Library.FileImportLibV40.Constant.Fixed.EFileClass.Hdd _
          AndAlso oResultV3.FileClass <> f3.Library.FileImportLibV40.Constant.Fixed.EFileClass.Bin _
          AndAlso objDeviceInfo.DeviceDataB02VLAN.DeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.IsFaxTypeSipFax _
          AndAlso oDeviceV719.DeviceDataVLAN.Address.AbbrCollection.Count > 0 _
          AndAlso oDeviceV719.DeviceDataVLAN.Address.AbbrCollection(0).WhatIsMySendMode = DataObjectV719.Device.Common.CEnumDefine.SendModeType.Fax Then
            Dim oFFaxOptionSetting As New FFaxOptionSetting(myParameterInfo)
            ' OK from this dialog continues the load. Any other result cancels it with the same
            ' key as the import option dialog.
            If oFFaxOptionSetting.ShowDialog(Me.myParentForm) = System.Windows.Forms.DialogResult.OK Then
              Dim SendMode As DataObjectV719.Device.Common.CEnumDefine.SendModeType = oFFaxOptionSetting.SendMode
              Dim DeviceType As DataObjectV719.Device.Common.CEnumDefine.TargetModelType = oFFaxOptionSetting.DeviceType
              ' Only the SEP_FAX choice triggers ConvertSendMode, using the chosen device type.
              ' Any other send mode confirmed with OK leaves the entries unchanged.
              If SendMode = DataObjectV719.Device.Common.CEnumDefine.SendModeType.SEP_FAX Then
                Utility.CAbbr.ConvertSendMode(oDeviceV719.DeviceDataVLAN.Address.AbbrCollection, SendMode, DeviceType)
              End If
            Else
              strMessageID = "Message_CancelDataLoad"
              ' As with the earlier dialog, Exit Select skips the PKI conversion and the merge.
              Exit Select
            End If
          End If

          ' Hdd files loaded while PKI mode is running have their send modes converted by
          ' ConvertSendMode4PKI. This happens after the fax dialog step and before the merge.
          If oResultV3.FileClass = f3.Library.FileImportLibV40.Constant.Fixed.EFileClass.Hdd _
          AndAlso myParentForm.PKIModeRuning Then
            Utility.CAbbr.ConvertSendMode4PKI(oDeviceV719.DeviceDataVLAN.Address.AbbrCollection)
          End If

          ' AddressAbbr receives the rebuilt entries, the device's existing collection, the start
          ' row from intList, prefix/suffix support, the device's supported functions and its fax
          ' line setting. A count above zero clears the message to success. Zero or less reports a
          ' failed load.
          If Utility.CAbbr.AddressAbbr(oDeviceV719.DeviceDataVLAN.Address.AbbrCollection, objDeviceInfo.DeviceDataVLAN.Address.AbbrCollection, intList, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo), objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.DeviceDetailInfo.SupportFunction, objDeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting) > 0 Then
            strMessageID = ""
          Else
            strMessageID = "Message_FailedDataLoad"
          End If
        ' The remaining cases map the final status to a message resource key. A status not listed
        ' here leaves the message empty, which is the success value.
        Case Constant.Fixed.EStatus.Cancel
          strMessageID = "Message_CancelDataLoad"
        Case Constant.Fixed.EStatus.NG
          strMessageID = "Message_FailedDataLoad"
        Case Constant.Fixed.EStatus.FileEmpty
          ' FileEmpty and FileDataNothing lead to different messages.
          strMessageID = "Message_FailedFileEmpty"
        Case Constant.Fixed.EStatus.FileDataNothing
          strMessageID = "Message_FailedFileDataNothing"
        Case Constant.Fixed.EStatus.FileFormatError
          strMessageID = "Message_FailedFileFormat"
        Case Constant.Fixed.EStatus.FileNothing
          strMessageID = "Message_FailedFileSelect"
        Case Constant.Fixed.EStatus.FileUsing
          strMessageID = "Message_FailedFileUsing"
        ' A password mismatch and an unsupported format each have their own message key, separate
        ' from the general format error.
        Case Constant.Fixed.EStatus.FilePasswordError
          strMessageID = "Message_FailedFileUnmatchPassword"
        Case Constant.Fixed.EStatus.UnsuportedFormat
          strMessageID = "Message_FailedFileUnsuportedFormat"
      End Select

      ' The result is returned by assigning to the function name. The caller receives either an
      ' empty string or one of the message keys set above.
      LoadVLANAbbrFromFile = strMessageID

    End Function
  End Class

End Namespace
