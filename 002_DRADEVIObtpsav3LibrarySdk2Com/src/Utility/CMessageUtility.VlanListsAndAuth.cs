/*
 * Turns VLAN-format XML request messages into device data objects and writes those objects out as
 * package data files. The list readers (abbreviated dial, group abbreviated dial, program key)
 * find every matching element and pass its OuterXml to a per-item reader. Each per-item reader
 * deserializes the element with XmlSerializer, subtracts a fixed number offset and marks the item
 * UPDATE; the list reader then stores a copy in the caller's collection. SetAuthenticationVLAN
 * deserializes one AuthSetting element and then patches fields whose elements are optional. Each
 * package writer overwrites its file with a file header line, a data header line, a package header
 * and one record per ADD or EDIT item, then writes "@End"; the class members myHasHDD and
 * IsTrackMode feed into the headers and record numbers.
 */
using System;
using System.IO;
using System.Xml;

using Device = DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Common;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
	public partial class CMessageUtility
	{
    /// <summary>
    /// VLANの設定を取得します
    /// </summary>
    /// <param name="xmlMessage">リクエストメッセージ</param>
    /// <param name="MessageNamespace">認証メッセージネームスペース</param>
    /// <returns>VLAN設定が有効の場合 = True; 無効の場合 = False</returns>
    public static bool CheckVLANEnable(string xmlMessage, string MessageNamespace)
    {
      // LoadXml runs before the try block, so malformed XML reaches the caller as an exception
      // instead of a false result.
      XmlDocument xmlDoc = new XmlDocument();
      xmlDoc.LoadXml(xmlMessage);

      new XmlNamespaceManager(xmlDoc.NameTable).AddNamespace("m", MessageNamespace);

      try
      {
        // "//" searches the whole document, so a VLAN element at any depth counts; with no VLAN
        // element the setting is treated as disabled.
        if (xmlDoc.SelectSingleNode("//VLAN") == null)
        {
          return false;
        }

        // The comparison is exact and case-sensitive: "True" or " true" gives false. If
        // UsageSettings is missing or empty, SelectSingleNode returns null and reading Value
        // throws NullReferenceException, which the catch below turns into false.
        if ("true".Equals(xmlDoc.SelectSingleNode("//VLAN/UsageSettings/text()").Value))
        {
          return true;
        }

        return false;
      }
      catch (Exception)
      {
        return false;
      }
    }

    /// <summary>
    /// 指定された書式にあわせて、短縮ダイヤルリストを初期化/パースします
    /// </summary>
    /// <param name="xmlMessage">書式を持った入力情報</param>
    /// <param name="MessageNamespace">認証メッセージネームスペース</param>
    /// <param name="AbbrCollection">短縮ダイヤルリスト</param>
    public static int SetAbbrListVLAN(string xmlMessage, string MessageNamespace, CAbbrCollection AbbrCollection)
    {
      XmlDocument xmlDoc = new XmlDocument();
      XmlNodeList xmlNodeList = null;

      // The message is parsed before the null check on the collection, so malformed XML throws
      // even when the collection is null.
      xmlDoc.LoadXml(xmlMessage);

      new XmlNamespaceManager(xmlDoc.NameTable).AddNamespace("m", MessageNamespace);

      if (AbbrCollection == null)
      {
        return 0;
      }

      CAbbr Abbr = null;

      try
      {
        // Selects every Abbr element at any depth in the message, not only direct children of the
        // root.
        xmlNodeList = xmlDoc.SelectNodes("//Abbr");

        foreach (XmlNode node in xmlNodeList)
        {
          // A fresh instance is needed on each pass because SetAbbrVLAN replaces the reference
          // through ref; its bool result is ignored, so a null deserialization leaves this empty
          // CAbbr in place.
          Abbr = new CAbbr();

          // SetAbbrVLAN has no try block of its own, so a deserialization or number-parse failure
          // for one entry jumps straight to the catch below.
          SetAbbrVLAN(node.OuterXml, MessageNamespace, ref Abbr);

					// Sp-1365 証明書が設定済み?
          if (Abbr.SendConfiguration.AddressInfo.IsSmimeExist())
          {
						// Sp-1365 既存があれば編集対象
            Abbr.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.UPDATE;
          }
          else
          {
						// Sp-1365 それ以外 = 変更なし
						Abbr.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.NOCHANGE;
					}
          // A copy is stored, so later changes to Abbr do not reach the collection. Unlike the
          // group and program readers, there is no ContainsKey check here, so duplicate entries
          // are all added.
          AbbrCollection.Add(Abbr.Copy());
        }

        // Returns the number of Abbr elements found, not the number added. If an exception occurs
        // partway through, 0 is returned even though earlier entries are already in the
        // collection.
        return xmlNodeList.Count;
      }
      catch (Exception)
      {
        return 0;
      }
    }

    /// <summary>
    /// 指定された書式にあわせて、グループ短縮リストを初期化/パースします
    /// </summary>
    /// <param name="xmlMessage">書式を持った入力情報</param>
    /// <param name="MessageNamespace">認証メッセージネームスペース</param>
    /// <param name="GroupAbbrCollection">グループ短縮ダイヤルリスト</param>
    public static int SetGroupAbbrListVLAN(string xmlMessage, string MessageNamespace, CGroupAbbrCollection GroupAbbrCollection)
    {
      XmlDocument xmlDoc = new XmlDocument();
      XmlNodeList xmlNodeList = null;

      xmlDoc.LoadXml(xmlMessage);

      new XmlNamespaceManager(xmlDoc.NameTable).AddNamespace("m", MessageNamespace);

      if (GroupAbbrCollection == null)
      {
        return 0;
      }

      CGroupAbbr GroupAbbr = null;

      try
      {
        // Selects every GroupAbbr element at any depth; each is parsed on its own by
        // SetGroupAbbrVLAN.
        xmlNodeList = xmlDoc.SelectNodes("//GroupAbbr");

        foreach (XmlNode node in xmlNodeList)
        {
          GroupAbbr = new CGroupAbbr();

          SetGroupAbbrVLAN(node.OuterXml, MessageNamespace, ref GroupAbbr);

          // An entry the collection already holds by key is skipped, so the first occurrence wins.
          // The count returned below still includes skipped duplicates.
          if (!GroupAbbrCollection.ContainsKey(GroupAbbr))  // Add
          {
            GroupAbbrCollection.Add(GroupAbbr.Copy());
          }
        }

        return xmlNodeList.Count;
      }
      catch (Exception)
      {
        return 0;
      }
    }

    /// <summary>
    /// 指定された書式にあわせて、プログラム短縮リストを初期化/パースします
    /// </summary>
    /// <param name="xmlMessage">書式を持った入力情報</param>
    /// <param name="MessageNamespace">認証メッセージネームスペース</param>
    /// <param name="ProgramKeyCollection">プログラム短縮リスト</param>
    public static int SetProgramKeyListVLAN(string xmlMessage, string MessageNamespace, CProgramKeyCollection ProgramKeyCollection)
    {
      XmlDocument xmlDoc = new XmlDocument();
      XmlNodeList xmlNodeList = null;

      xmlDoc.LoadXml(xmlMessage);

      new XmlNamespaceManager(xmlDoc.NameTable).AddNamespace("m", MessageNamespace);

      if (ProgramKeyCollection == null)
      {
        return 0;
      }

      CProgramKey ProgramKey = null;

      try
      {
        // Selects every ProgramKey element at any depth.
        xmlNodeList = xmlDoc.SelectNodes("//ProgramKey");

        foreach (XmlNode node in xmlNodeList)
        {
          ProgramKey = new CProgramKey();

          SetProgramKeyVLAN(node.OuterXml, MessageNamespace, ref ProgramKey);

          // Duplicates are skipped before the certificate flag is set, so only entries that are
          // actually added get a CertEditFlag value from this loop.
          if (!ProgramKeyCollection.ContainsKey(ProgramKey))
          {

						// Sp-1365 証明書が設定済み?
						if (ProgramKey.SendConfiguration.AddressInfo.IsSmimeExist())
						{
							// Sp-1365 既存があれば編集対象
							ProgramKey.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.UPDATE;
						}
						else
						{
							// Sp-1365 それ以外 = 変更なし
							ProgramKey.SendConfiguration.AddressInfo.CertEditFlag = CEnumDefine.EEditFlag.NOCHANGE;
						}
						// Added as a copy; an exception on a later element returns 0 while earlier
						// keys stay in the collection.
						ProgramKeyCollection.Add(ProgramKey.Copy());
          }
        }

        return xmlNodeList.Count;
      }
      catch (Exception)
      {
        return 0;
      }
    }

    /// <summary>
    /// 指定された書式にあわせて、短縮ダイヤルを初期化/パースします
    /// </summary>
    /// <param name="xmlMessage">書式を持った入力情報</param>
    /// <param name="MessageNamespace">認証メッセージネームスペース</param>
    /// <param name="Abbr">短縮ダイアル</param>
    /// <returns>取得できたかの成否</returns>
    public static bool SetAbbrVLAN(string xmlMessage, string MessageNamespace, ref CAbbr Abbr)
    {
      // Deserialization only succeeds when the element passed in matches the root element that
      // CAbbr's serialization attributes expect; the list reader passes one Abbr element's
      // OuterXml.
      System.Xml.Serialization.XmlSerializer serializer = new System.Xml.Serialization.XmlSerializer(typeof(CAbbr));
      System.IO.StringReader ins = new System.IO.StringReader(xmlMessage);
      // Malformed input makes Deserialize throw InvalidOperationException; nothing here catches
      // it.
      object obj = serializer.Deserialize(ins);

      if (obj != null)
      {
        Abbr = (CAbbr)obj;

        // The message numbers abbreviated dials with an offset of 2000, which is removed here; for
        // example "2005" becomes "5". Int32.Parse throws on a missing or non-numeric AbbrNo.
        Abbr.AbbrNo = Convert.ToString(Int32.Parse(Abbr.AbbrNo) - 2000);

        // Marks the parsed entry UPDATE. The package writers in this class only output ADD or EDIT
        // items, so entries read here are not written out unless something else changes the flag.
        Abbr.EditFlag = CEnumDefine.EEditFlag.UPDATE;
        return true;
      }

      return false;
    }

    /// <summary>
    /// 指定された書式にあわせて、グループ短縮ダイヤルを初期化/パースします
    /// </summary>
    /// <param name="xmlMessage">書式を持った入力情報</param>
    /// <param name="MessageNamespace">認証メッセージネームスペース</param>
    /// <param name="GroupAbbr">グループ短縮登録アドレス</param>
    public static bool SetGroupAbbrVLAN(string xmlMessage, string MessageNamespace, ref CGroupAbbr GroupAbbr)
    {
      // A separate list is built because the deserialized numbers are rewritten with their offset
      // removed before they replace the original list.
      CAbbrNoList AbbrNoList = new CAbbrNoList();

      System.Xml.Serialization.XmlSerializer serializer = new System.Xml.Serialization.XmlSerializer(typeof(CGroupAbbr));
      System.IO.StringReader ins = new System.IO.StringReader(xmlMessage);
      object obj = serializer.Deserialize(ins);
      if (obj != null)
      {
        GroupAbbr = (CGroupAbbr)obj;

        // The group number offset is 100; for example "103" becomes "3".
        GroupAbbr.GroupAbbrNo = Convert.ToString(Int32.Parse(GroupAbbr.GroupAbbrNo) - 100);

        // Each member abbreviated dial number loses the same 2000 offset used in SetAbbrVLAN, so
        // member references match the renumbered Abbr entries; for example 2012 becomes "12".
        foreach (int i in GroupAbbr.AbbrNoList)
        {
          AbbrNoList.Add((i - 2000).ToString());
        }

        GroupAbbr.AbbrNoList = null;
        // The deserialized list is swapped for the renumbered one, so the group no longer holds
        // the raw message numbers.
        GroupAbbr.AbbrNoList = AbbrNoList;

        GroupAbbr.EditFlag = CEnumDefine.EEditFlag.UPDATE;
        return true;
      }

      return false;
    }

    /// <summary>
    /// 指定された書式にあわせて、プログラム短縮を初期化/パースします
    /// </summary>
    /// <param name="xmlMessage">書式を持った入力情報</param>
    /// <param name="MessageNamespace">認証メッセージネームスペース</param>
    /// <param name="ProgramKey">プログラム短縮ダイヤル</param>
    public static bool SetProgramKeyVLAN(string xmlMessage, string MessageNamespace, ref CProgramKey ProgramKey)
    {
      System.Xml.Serialization.XmlSerializer serializer = new System.Xml.Serialization.XmlSerializer(typeof(CProgramKey));
      System.IO.StringReader ins = new System.IO.StringReader(xmlMessage);
      object obj = serializer.Deserialize(ins);

      if (obj != null)
      {
        ProgramKey = (CProgramKey)obj;

        // Program keys carry an offset of 400 in the message; for example "401" becomes "1". A
        // non-numeric KeyNo throws.
        ProgramKey.KeyNo = Convert.ToString(Int32.Parse(ProgramKey.KeyNo) - 400);

				ProgramKey.EditFlag = CEnumDefine.EEditFlag.UPDATE;
        return true;
      }

      return false;
    }

    /// <summary>
    /// 指定された書式にあわせて、認証設定を初期化/パースします
    /// </summary>
    /// <param name="xmlMessage">書式を持った入力情報</param>
    /// <param name="MessageNamespace">認証メッセージネームスペース</param>
    /// <param name="AuthSetting">認証設定</param>
    /// <returns>取得できたかの成否</returns>
    public static bool SetAuthenticationVLAN(string xmlMessage, string MessageNamespace, ref CAuthSetting AuthSetting)
    {
      XmlDocument xmlDoc = new XmlDocument();
      xmlDoc.LoadXml(xmlMessage);

      new XmlNamespaceManager(xmlDoc.NameTable).AddNamespace("m", MessageNamespace);

      // Only the first AuthSetting element in the document is used. If there is none, xmlNode is
      // null and reading OuterXml below throws NullReferenceException; this method has no catch.
      XmlNode xmlNode = xmlDoc.SelectSingleNode("//AuthSetting");
      System.Xml.Serialization.XmlSerializer serializer = new System.Xml.Serialization.XmlSerializer(typeof(CAuthSetting));
      System.IO.StringReader ins = new System.IO.StringReader(xmlNode.OuterXml);
      // XmlSerializer fills what it can, and the XPath checks that follow correct fields whose
      // elements may be missing from the message.
      object obj = serializer.Deserialize(ins);

      if (obj != null)
      {
        AuthSetting = (CAuthSetting)obj;
        AuthSetting.EditFlag = CEnumDefine.EEditFlag.UPDATE;

        //-- FunctionLimit --//
        Device.UserAuth.Parameter.CFunctionLimit FunctionLimit;
        // The FunctionLimit, CommonMode, AuthMode and AuthAndPrintSetting sections below are all
        // patched through locals taken from the deserialized AuthSetting.
        FunctionLimit = AuthSetting.AuthMode.ServerSetting.FunctionLimit;

        // Optional limits follow one pattern: if the element has text, its string goes to the
        // Enable property; if it is missing or empty, the matching IsEnable flag is set to false.
        xmlNode = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/AddressManualInput/text()");
        if ((xmlNode != null))
        {
          FunctionLimit.EnableAddressManualInput = xmlNode.Value;
        }
        else
        {
          FunctionLimit.IsEnableAddressManualInput = false;
        }

        xmlNode = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Box/text()");
        if ((xmlNode != null))
        {
          FunctionLimit.EnableBox = xmlNode.Value;
        }
        else
        {
          FunctionLimit.IsEnableBox = false;
        }

        // Copy, Print, PrintSend and Scan are treated as required: if any is missing or empty,
        // SelectSingleNode returns null and reading Value throws NullReferenceException out of
        // this method.
        FunctionLimit.EnableCopy = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Copy/text()").Value;

        FunctionLimit.EnablePrint = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Print/text()").Value;

        FunctionLimit.EnablePrintSend = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/PrintSend/text()").Value;

        FunctionLimit.EnableScan = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/Scan/text()").Value;

        // Returns to the optional pattern for ScanToUsb and the remaining limits.
        xmlNode = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/ScanToUsb/text()");
        if ((xmlNode != null))
        {
          FunctionLimit.EnableScanToUsb = xmlNode.Value;
        }
        else
        {
          FunctionLimit.IsEnableScanToUsb = false;
        }

        xmlNode = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/WebBrowser/text()");
        if ((xmlNode != null))
        {
          FunctionLimit.EnableWebBrowser = xmlNode.Value;
        }
        else
        {
          FunctionLimit.IsEnableWebBrowser = false;
        }

        xmlNode = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/MobilePrint/text()");
        if ((xmlNode != null))
        {
          FunctionLimit.EnableMobilePrint = xmlNode.Value;
        }
        else
        {
          FunctionLimit.IsEnableMobilePrint = false;
        }

        xmlNode = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/UsbRead/text()");
        if ((xmlNode != null))
        {
          FunctionLimit.EnableUsbRead = xmlNode.Value;
        }
        else
        {
          FunctionLimit.IsEnableUsbRead = false;
        }

        xmlNode = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/FileUpload/text()");
        if ((xmlNode != null))
        {
          FunctionLimit.EnableFileUpload = xmlNode.Value;
        }
        else
        {
          FunctionLimit.IsEnableFileUpload = false;
        }

        xmlNode = xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/ServerSetting/FunctionLimit/FileDownload/text()");
        if ((xmlNode != null))
        {
          FunctionLimit.EnableFileDownload = xmlNode.Value;
        }
        else
        {
          FunctionLimit.IsEnableFileDownload = false;
        }

        //-- CommonMode --//
        Device.UserAuth.Parameter.CCommonMode CommonMode;
        CommonMode = AuthSetting.CommonMode;

        // The address range list is rebuilt from the message only when no-auth printing is on and
        // the IP filter is set to allow; otherwise the deserialized list is kept as it is.
        if ((CommonMode.IsNoAuthPrintOn && CommonMode.IPAddressRangeSettings.IsIPFilterAllow))
        {
          // Cleared first so ranges the serializer may already have loaded are not duplicated when
          // the list is refilled.
          CommonMode.IPAddressRangeSettings.IPAddressRangeList.Clear();

          // Matches AddressRange elements anywhere in the document, not only under CommonMode.
          XmlNodeList xmlNodes = xmlDoc.SelectNodes("//AddressRange");
          Device.UserAuth.Parameter.CAddressRange AddressRange = null;

          // One XmlDocument is reused for every range; each LoadXml call replaces its contents, so
          // queries only see the current range.
          XmlDocument xmlAddressRange = new XmlDocument();
          XmlNode childXmlNode = null;
          foreach (XmlNode xmlChildNode in xmlNodes)
          {
            AddressRange = new Device.UserAuth.Parameter.CAddressRange();

            // プログラムが大きくなるため、直接xmlChildNode.ChildNodesのクエリに比べて下のヘルパーで実現
            xmlAddressRange.LoadXml(xmlChildNode.OuterXml);

            // Index, StartAddress and EndAddress are each optional; a missing one leaves the new
            // CAddressRange's default value in place.
            childXmlNode = xmlAddressRange.SelectSingleNode("//AddressRange/Index/text()");
            if (childXmlNode != null) { AddressRange.Index = childXmlNode.Value; }

            childXmlNode = xmlAddressRange.SelectSingleNode("//AddressRange/StartAddress/text()");
            if (childXmlNode != null) { AddressRange.StartAddress = childXmlNode.Value; }

            childXmlNode = xmlAddressRange.SelectSingleNode("//AddressRange/EndAddress/text()");
            if (childXmlNode != null) { AddressRange.EndAddress = childXmlNode.Value; }

            // A copy is stored, so later changes to AddressRange do not reach the list.
            CommonMode.IPAddressRangeSettings.IPAddressRangeList.Add(AddressRange.Copy());
          }
        }


        //-- AuthMode --//
        Device.UserAuth.Parameter.CAuthMode AuthMode;
        AuthMode = AuthSetting.AuthMode;
        // A missing EnableHomeAddress element turns the flag off rather than leaving the
        // serializer's default.
        if (xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/EnableHomeAddress/text()") == null)
        {
          AuthMode.IsEnableHomeAddress = false;
        }

        if (xmlDoc.SelectSingleNode("//AuthSetting/AuthMode/EnableURLDestination/text()") == null)
        {
          AuthMode.IsEnableURLDestination = false;
        }

        //-- AuthAndPrintSetting --//
        Device.UserAuth.Parameter.CAuthAndPrintSetting AuthAndPrintSetting;
        AuthAndPrintSetting = AuthSetting.AuthAndPrintSetting;
        // A missing AuthAndPrintAction defaults to "All".
        if (xmlDoc.SelectSingleNode("//AuthSetting/AuthAndPrintSetting/AuthAndPrintAction/text()") == null)
        {
          AuthAndPrintSetting.AuthAndPrintAction = "All";
        }
        // Missing AuthAndPrintEnable or AuthActionForceToBasicDisplay elements turn those flags
        // off.
        if (xmlDoc.SelectSingleNode("//AuthSetting/AuthAndPrintSetting/AuthAndPrintEnable/text()") == null)
        {
          AuthAndPrintSetting.IsAuthAndPrintEnable = false;
        }
        if (xmlDoc.SelectSingleNode("//AuthSetting/AuthAndPrintSetting/AuthActionForceToBasicDisplay/text()") == null)
        {
          AuthAndPrintSetting.IsAuthActionForceToBasicDisplay = false;
        }
        return true;
      }

      return false;
    }

    public static bool MakeUserPackageDataVLAN(string OapMajor, string OapMinor, string inProductName, string fileName, CUserInfoCollection oUserInfoCollection, bool _bIsIT5_4_2_N_Later, bool _bIsIT6_2_1_N_Later)
    {
      StreamWriter objStreamWriter = null;
      FileHeader objFileHeader = null;
      DataHeader objDataHeader = null;
      int iTrackID = 0;

      try
      {
        // myHasHDD comes from this class's shared state and goes into the file header as text.
        objFileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
        objDataHeader = new DataHeader(CCommon.DataTypeEnum.UserAuth);
        // Passing false for append means an existing file at fileName is overwritten.
        objStreamWriter = new StreamWriter(fileName, false);
        objStreamWriter.WriteLine(objFileHeader.GetLine());
        objStreamWriter.WriteLine(objDataHeader.GetLine());

        // In track mode the auth number of every user in the collection gains 500 in place, before
        // any record is written. For example, AuthNo "12" becomes "512". The change stays on the
        // caller's objects, so a second call adds another 500, and a non-numeric AuthNo throws and
        // returns false.
        if (IsTrackMode)
        {
          foreach (CUserInfo objUserInfo in oUserInfoCollection)
          {
            iTrackID = int.Parse(objUserInfo.AuthUserSetting.AuthNo) + 500;
            objUserInfo.AuthUserSetting.AuthNo = iTrackID.ToString();
          }
        }

        // The two version flags passed here also go into every record below, so header and records
        // use the same column layout.
        objStreamWriter.WriteLine(CUserInfo.GetPackageHeader(_bIsIT5_4_2_N_Later, true, _bIsIT6_2_1_N_Later));

        foreach (CUserInfo objUserInfo in oUserInfoCollection)
        {
          // Only ADD and EDIT users are written; UPDATE, NOCHANGE and other states are skipped.
          if ((objUserInfo.EditFlag == CEnumDefine.EEditFlag.ADD) ||
              (objUserInfo.EditFlag == CEnumDefine.EEditFlag.EDIT))
          {
            objStreamWriter.WriteLine(normalizedForPackageData(objUserInfo.GetPackageDataRecord(_bIsIT5_4_2_N_Later, true, _bIsIT6_2_1_N_Later)));
          }
        }

        // "@End" marks the end of the records and is written only when the whole loop succeeds.
        objStreamWriter.WriteLine("@End");

        return true;
      }
      catch (Exception)
      {
        return false;
      }
      finally
      {
        // Closing in finally flushes and releases the file on both success and failure; an error
        // while closing is ignored.
        if (objStreamWriter != null)
        {
          try
          {
            objStreamWriter.Close();
          }
          catch (Exception) { }

          objStreamWriter = null;
        }
      }
    }

    /// <summary>
    /// Writes the authentication data package. For each ADD or EDIT user, this method picks the
    /// card or device type the user has data for, pads that data to the type's fixed width and
    /// writes a record. deviceCardType2 is an optional second type checked only when it is not
    /// None.
    /// </summary>
    public static bool MakeAuthDataPackageDataVLAN(string OapMajor, string OapMinor, string inProductName, string fileName, CUserInfoCollection oUserInfoCollection, Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum deviceAuthType, string sBioType, Device.AdminSetting.Permanent.Parameter.CCardAuthSetting CardAuthSetting, Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum deviceCardType2 = Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.None)
    {
      StreamWriter objStreamWriter = null;
      FileHeader objFileHeader = null;
      DataHeader objDataHeader = null;
      int iMaxLen = 0;
      bool bHasAuthData = false;
      bool bHasAuthData2 = false;
      // deviceAuthType2 holds the type chosen for the current user and selects the padding case in
      // the switch below.
      Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum deviceAuthType2 = Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.None;

      try
      {
        objFileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
        objDataHeader = new DataHeader(CCommon.DataTypeEnum.AuthData);
        objStreamWriter = new StreamWriter(fileName, false);
        objStreamWriter.WriteLine(objFileHeader.GetLine());
        objStreamWriter.WriteLine(objDataHeader.GetLine());

        // The header row is written before any user is examined, so a run that writes no records
        // still has both headers and "@End".
        objStreamWriter.WriteLine(CUserInfo.GetAuthDataPackageHeader(true));

        foreach (CUserInfo objUserInfo in oUserInfoCollection)
        {
          //The record exists.
          if ((objUserInfo.EditFlag == CEnumDefine.EEditFlag.ADD) ||
              (objUserInfo.EditFlag == CEnumDefine.EEditFlag.EDIT))
          {
            //そのレコードが持つ認証種別の認証もしくは２Ｆ認証データを出力する。
            //１Ｆ認証種別に認証データがある場合
            //２Ｆ認証種別に認証データがある場合
            bool bHasCardType = false;
            // If CardAuthSetting is null, this throws NullReferenceException, which is caught and
            // turns into a false result.
            if (CardAuthSetting.IsMultiCardTypeSelectEnable)
            {
              //このレコードの設定情報で、登録されているカード認証の種類を１つづつ見つける。
              //カード種別に１つでもあれば出力対象とする。
              for (int nCnt = CardAuthSetting.EnableCardTypeList.Count - 1, i = 0; i <= nCnt; i++)
              {
                // The card type name is converted to the enum by exact, case-sensitive name; an
                // unknown name throws and the whole method returns false.
                deviceAuthType2 = (Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum)(System.Enum.Parse(typeof(Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum), CardAuthSetting.EnableCardTypeList[i].CardType));
                // The first enabled type for which the user has data is kept in deviceAuthType2,
                // so list order decides which padding rule applies.
                if (objUserInfo.HasAuthData(deviceAuthType2, ""))
                {
                  bHasCardType = true;
                  break;
                }
              }
            }
            else
            {
              //ここから下の処理は設定可能な認証種別が１か２の場合のみ
              deviceAuthType2 = deviceAuthType;

              // In single-type mode the primary type is checked with the biometric subtype; the
              // second card type is checked with an empty subtype.
              bHasAuthData = objUserInfo.HasAuthData(deviceAuthType, sBioType);

              bHasAuthData2 = false;
              if (deviceCardType2 != Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.None)
              {
                bHasAuthData2 = objUserInfo.HasAuthData(deviceCardType2, "");
                // The second type takes over only when the primary has no data. For example, if
                // the primary is CARD with no data and the second is FELICA with data, the FELICA
                // padding is used.
                if (!(bHasAuthData) && bHasAuthData2)
                {
                  deviceAuthType2 = deviceCardType2;
                }
              }
            }

            // Users with no data for any checked type produce no record.
            if (bHasAuthData || bHasAuthData2 || bHasCardType)
            {
              //==============================================================
              //１F認証種別に応じて認証データをデータ記録行に出力
              //==============================================================
              switch (deviceAuthType2)
              {
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.CARD:
                  {
                    iMaxLen = 16;
                    // Card data is padded on the right with 'F' to twice the byte width, so 16
                    // bytes becomes 32 characters; "1234" gains 28 'F's. PadRight never shortens,
                    // so longer data is written as is. The padding changes the caller's object in
                    // place.
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.Edy:
                  {
                    iMaxLen = 16;
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.SCF:
                  {
                    iMaxLen = 16;
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.FELICA:
                  {
                    //Felica
                    iMaxLen = 272;
                    // FeliCa data uses a 272-byte width, so it is padded to 544 characters.
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.JIS_X_6319_4:
                  {
                    //JIS_X_6319_4
                    iMaxLen = 272;
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.ISO_14443_TYPE_B:
                  {
                    //ISO_14443_TYPE_B
                    iMaxLen = 272;
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.ISO_15693:
                  {
                    //ISO_15693
                    iMaxLen = 16;
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.ISO_14443_TYPE_A:
                  {
                    //ISO_14443_TYPE_A
                    iMaxLen = 16;
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.SUICA:
                  {
                    //SUICA
                    iMaxLen = 16;
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.BIOMETRIC:
                  {
                    //Bio
                    objUserInfo.UserAuthData.BiometricAuthDeviceType = sBioType;
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.OMRON:
                  {
                    //omron
                    iMaxLen = 16;
                    objUserInfo.UserAuthData.AuthData = objUserInfo.UserAuthData.AuthData.PadRight((int)(iMaxLen * 2), 'F');
                    break;
                  }
                case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.ORIGINWATER_DEC:
                  {
                    iMaxLen = (objUserInfo.UserAuthData.AuthData.Length / 2);
                    break;
                  }
              }
              //==============================================================
              //カード認証データをデータ記録行に出力
              //==============================================================
              objStreamWriter.WriteLine(normalizedForPackageData(objUserInfo.GetAuthDataPackageDataRecord(true)));
            }
          }
        }

        objStreamWriter.WriteLine("@End");

        return true;
      }
      catch (Exception)
      {
        return false;
      }
      finally
      {
        if (objStreamWriter != null)
        {
          try
          {
            objStreamWriter.Close();
          }
          catch (Exception) { }

          objStreamWriter = null;
        }
      }
    }

    /// <summary>
    /// Writes the auth data package that uses the second auth data record form. Only BIOMETRIC
    /// produces records.
    /// </summary>
    public static bool MakeAuthDataPackageDataWithAuthData2VLAN(string OapMajor, string OapMinor, string inProductName, string fileName, CUserInfoCollection oUserInfoCollection, Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum deviceAuthType, string sBioType)
    {
      StreamWriter objStreamWriter = null;
      FileHeader objFileHeader = null;
      DataHeader objDataHeader = null;

      try
      {
        objFileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
        objDataHeader = new DataHeader(CCommon.DataTypeEnum.AuthData);
        objStreamWriter = new StreamWriter(fileName, false);
        objStreamWriter.WriteLine(objFileHeader.GetLine());
        objStreamWriter.WriteLine(objDataHeader.GetLine());
        objStreamWriter.WriteLine(CUserInfo.GetAuthDataPackageHeader(true));

        foreach (CUserInfo objUserInfo in oUserInfoCollection)
        {
          if ((objUserInfo.EditFlag == CEnumDefine.EEditFlag.ADD) ||
              (objUserInfo.EditFlag == CEnumDefine.EEditFlag.EDIT))
          {
            // For any type other than BIOMETRIC, the method returns true at the first ADD or EDIT
            // user. The file then holds only the three header lines with no records and no "@End",
            // although finally still closes it. With no ADD or EDIT users, the loop never runs and
            // "@End" is written whatever the type.
            switch (deviceAuthType)
            {
              case Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.BIOMETRIC:
                {
                  objUserInfo.UserAuthData.BiometricAuthDeviceType = sBioType;
                  break;
                }
              default:
                {
                  return true;
                }
            }

            // The record is produced after the biometric device type is set on the user, so the
            // record includes that type.
            objStreamWriter.WriteLine(normalizedForPackageData(objUserInfo.GetAuthDataPackageDataRecordWithAuthData2(true)));
          }
        }

        objStreamWriter.WriteLine("@End");
        return true;
      }
      catch (Exception)
      {
        return false;
      }
      finally
      {
        if (objStreamWriter != null)
        {
          try
          {
            objStreamWriter.Close();
          }
          catch (Exception) { }

          objStreamWriter = null;
        }
      }
    }

    /// <summary>
    /// Writes the S/MIME package for abbreviated dials: one record per ADD or EDIT entry that
    /// carries certificate data.
    /// </summary>
    public static bool MakeAbbrSmimePackageDataVLAN(string OapMajor, string OapMinor, string inProductName, string fileName, CAbbrCollection oAbbrCollection)
    {
      StreamWriter objStreamWriter = null;
      FileHeader objFileHeader = null;
      DataHeader objDataHeader = null;
      string addId = null;

      try
      {
        objFileHeader = new FileHeader(OapMajor, OapMinor, inProductName, myHasHDD.ToString());
        objDataHeader = new DataHeader(CCommon.DataTypeEnum.AbbrSmime);
        objStreamWriter = new StreamWriter(fileName, false);

        objStreamWriter.WriteLine(objFileHeader.GetLine());
        objStreamWriter.WriteLine(objDataHeader.GetLine());
        // The header row comes before the records, so an empty result still has headers and
        // "@End".
        objStreamWriter.WriteLine(CAbbr.GetSmimePackageHeader(true));

        foreach (CAbbr objAbbr in oAbbrCollection)
        {
          // Entries read by SetAbbrVLAN are marked UPDATE and so are skipped here unless their
          // flag has been changed to ADD or EDIT.
          if ((objAbbr.EditFlag == CEnumDefine.EEditFlag.ADD) ||
              (objAbbr.EditFlag == CEnumDefine.EEditFlag.EDIT))
          {
            addId = objAbbr.SendConfiguration.AddressInfo.CertificationData;
            // Entries with null or empty CertificationData have no certificate to write and are
            // skipped.
            if (addId != null && addId.Length > 0)
            {
              objStreamWriter.WriteLine(normalizedForPackageData(objAbbr.GetSmimePackageDataRecord(true)));
            }
          }
        }

        objStreamWriter.WriteLine("@End");
        return true;
      }
      catch (Exception)
      {
        return false;
      }
      finally
      {
        // The finally block closes the writer on both success and failure, matching the other
        // package writers.
        if (objStreamWriter != null)
        {
          try
          {
            objStreamWriter.Close();
          }
          catch (Exception) { }

          objStreamWriter = null;
        }
      }
    }
  }
}
