/*
 * Adjusts address-book entries, group entries, program keys, authentication settings and card
 * settings in place so they suit a device, chosen mainly by the major and minor numbers of an
 * ExVersion. UpdateAbbr and UpdateProgramKey follow the same order: they lower-case boolean-like
 * strings, take a Copy as a snapshot, null out every send mode, and then restore from the snapshot
 * only the parts that match SendMode. The IsFaxAddress overloads decide whether an entry counts as
 * fax; UpdateGroup and UpdateProgramKey use that to choose "Fax", "Scan" or "Send". The
 * function-limit helpers convert limit strings between the monochrome and colour forms, and
 * IsCitrineS matches an OID string against two pattern tables.
 */
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.AdminSetting.Permanent.Parameter;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth;
using DRADEVIO.bt.psa.v3.DataObjectV30B.Device.UserAuth.Parameter;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;
using System;
using System.Collections;
using System.Collections.Specialized;
using System.Reflection;
using System.Text.RegularExpressions;
using Version = DRADEVIO.OpenAPISDK.BaseLayer.DataModels.Version;

#nullable disable
namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
  /// <summary>
  /// All members are static and keep no per-call state; the only shared data are the two pattern
  /// tables below, which nothing in this class writes after initialisation.
  /// </summary>
  public class CVersionConvertUtility
  {
    /// <summary>
    /// Regex patterns checked by IsCitrineS first; each entry is wrapped in ^ and $ before
    /// matching, so the whole OID must fit the pattern.
    /// </summary>
    private static string[] mySysOidTblIsCitrineS = new string[1]
    {
      "1.3.6.1.4.1.18334.1.1.1.1.1.31.1.*"
    };
    /// <summary>
    /// Second pattern table, consulted by IsCitrineS only when no entry of the first table matched.
    /// </summary>
    private static string[] mySysOidTblIsCitrineSGeneric = new string[1]
    {
      "1.3.6.1.4.1.18334.1.2.1.1.1.31.1.*"
    };

    /// <summary>
    /// Reduces an address-book entry to the data its own SendMode needs and normalises its fax
    /// options for the given version; target is changed in place and nothing is returned.
    /// </summary>
    [CLSCompliant(false)]
    public static void UpdateAbbr(CAbbr target, DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion oapVersion)
    {
      // Any exception inside the try stops the remaining steps and is discarded, so target can be
      // left with only part of the changes applied and the caller gets no signal.
      try
      {
        // Runs before the snapshot is taken, so every value restored below already has lower-case
        // "true"/"false" strings.
        CVersionConvertUtility.updateBooleanData((object) target);
        // The snapshot is taken before any clearing; the switch below reads every restored value
        // back from it.
        CAbbr cabbr = target.Copy();
        // Every per-mode address field and every fax sub-configuration is nulled first, so after
        // the switch only the entries that belong to SendMode are non-null.
        target.SendConfiguration.AddressInfo.AbbrNo = null;
        target.SendConfiguration.AddressInfo.BoxMode = null;
        target.SendConfiguration.AddressInfo.EmailMode = null;
        target.SendConfiguration.AddressInfo.FaxMode = null;
        target.SendConfiguration.AddressInfo.FtpServerMode = null;
        target.SendConfiguration.AddressInfo.GroupAbbrNo = null;
        target.SendConfiguration.AddressInfo.IfaxMode = null;
        target.SendConfiguration.AddressInfo.IPAddressFaxMode = null;
        target.SendConfiguration.AddressInfo.SipFaxMode = null;
        target.SendConfiguration.AddressInfo.SmbMode = null;
        target.SendConfiguration.AddressInfo.IPFaxT38 = (CAbbr.CIPFaxT38) null;
        target.EnableCommunicationSetting = cabbr.EnableCommunicationSetting;
        target.FaxConfiguration.FaxCommonMode = null;
        target.FaxConfiguration.FaxSendMode = null;
        target.FaxConfiguration.IfaxMode = null;
        target.FaxConfiguration.NetworkFaxMode = (CAbbr.CFaxConfiguration.CNetworkFaxMode) null;
        target.SendConfiguration.NotificationMode = (CAbbr.CSendConfiguration.CNotificationMode) null;
        target.SendConfiguration.EmailInfo = null;
        // An unmatched SendMode restores nothing, leaving all mode data null; for example "Email"
        // brings back only EmailMode, while "Fax" also brings back FaxCommonMode and FaxSendMode.
        switch (target.SendConfiguration.AddressInfo.SendMode)
        {
          case "Email":
            target.SendConfiguration.AddressInfo.EmailMode = cabbr.SendConfiguration.AddressInfo.EmailMode;
            break;
          case "Smb":
            target.SendConfiguration.AddressInfo.SmbMode = cabbr.SendConfiguration.AddressInfo.SmbMode;
            break;
          case "Box":
            target.SendConfiguration.AddressInfo.BoxMode = cabbr.SendConfiguration.AddressInfo.BoxMode;
            break;
          case "Ifax":
            target.SendConfiguration.AddressInfo.IfaxMode = cabbr.SendConfiguration.AddressInfo.IfaxMode;
            target.FaxConfiguration.IfaxMode = cabbr.FaxConfiguration.IfaxMode.Copy();
            target.FaxConfiguration.FaxCommonMode = cabbr.FaxConfiguration.FaxCommonMode.Copy();
            break;
          case "Fax":
            target.SendConfiguration.AddressInfo.FaxMode = cabbr.SendConfiguration.AddressInfo.FaxMode;
            target.FaxConfiguration.FaxCommonMode = cabbr.FaxConfiguration.FaxCommonMode.Copy();
            target.FaxConfiguration.FaxSendMode = cabbr.FaxConfiguration.FaxSendMode.Copy();
            break;
          case "Ftp":
            target.SendConfiguration.AddressInfo.FtpServerMode = cabbr.SendConfiguration.AddressInfo.FtpServerMode;
            break;
          case "SipFax":
            target.SendConfiguration.AddressInfo.SipFaxMode = cabbr.SendConfiguration.AddressInfo.SipFaxMode;
            target.FaxConfiguration.NetworkFaxMode = cabbr.FaxConfiguration.NetworkFaxMode.Copy();
            target.FaxConfiguration.FaxCommonMode = cabbr.FaxConfiguration.FaxCommonMode.Copy();
            break;
          case "IPAddressFax":
            target.SendConfiguration.AddressInfo.IPAddressFaxMode = cabbr.SendConfiguration.AddressInfo.IPAddressFaxMode;
            target.FaxConfiguration.NetworkFaxMode = cabbr.FaxConfiguration.NetworkFaxMode.Copy();
            target.FaxConfiguration.FaxCommonMode = cabbr.FaxConfiguration.FaxCommonMode.Copy();
            break;
          case "Abbr":
            target.SendConfiguration.AddressInfo.AbbrNo = cabbr.SendConfiguration.AddressInfo.AbbrNo;
            break;
          case "GroupAbbr":
            target.SendConfiguration.AddressInfo.GroupAbbrNo = cabbr.SendConfiguration.AddressInfo.GroupAbbrNo;
            break;
          // IPFaxT38 keeps only the sub-object for its TransmissionMethod: "DirectMethod" drops
          // SipServerMethod, and any other value drops DirectMethod.
          case "IPFaxT38":
            target.SendConfiguration.AddressInfo.IPFaxT38 = cabbr.SendConfiguration.AddressInfo.IPFaxT38.Copy();
            if (target.SendConfiguration.AddressInfo.IPFaxT38.TransmissionMethod.Equals("DirectMethod"))
            {
              target.SendConfiguration.AddressInfo.IPFaxT38.SipServerMethod = null;
              break;
            }
            target.SendConfiguration.AddressInfo.IPFaxT38.DirectMethod = null;
            break;
        }
        // These three are nulled after the switch whatever SendMode was, so none of them survives
        // this method.
        target.EnableCommunicationSetting = null;
        target.SendConfiguration.TargetAddressType = null;
        target.SendConfiguration.SendGroup = null;
        // The fax fix-ups run only when the switch restored FaxCommonMode, that is for the Ifax,
        // Fax, SipFax and IPAddressFax modes.
        if (target.FaxConfiguration != null && target.FaxConfiguration.FaxCommonMode != null)
        {
          target.FaxConfiguration.FaxCommonMode.InOutSide = null;
          target.FaxConfiguration.FaxCommonMode.NumberOfOriginal = null;
          // The two versions reject different ECM/V34 pairs. For major 51, V34 on with ECM off
          // becomes ECM on: IsV34ModemOFF=false and IsEcmOFF=true gives IsEcmOFF=false. For any
          // other major, both off becomes V34 on: IsV34ModemOFF=true and IsEcmOFF=true gives
          // IsV34ModemOFF=false.
          if (((Version) oapVersion).Major == 51)
          {
            if (!target.FaxConfiguration.FaxCommonMode.IsV34ModemOFF && target.FaxConfiguration.FaxCommonMode.IsEcmOFF)
              target.FaxConfiguration.FaxCommonMode.IsEcmOFF = false;
          }
          else if (target.FaxConfiguration.FaxCommonMode.IsV34ModemOFF && target.FaxConfiguration.FaxCommonMode.IsEcmOFF)
            target.FaxConfiguration.FaxCommonMode.IsV34ModemOFF = false;
        }
      }
      catch (Exception ex)
      {
      }
    }

    /// <summary>
    /// Sets SendGroup on each group entry; for majors other than 3 to 50 the group counts as fax
    /// when any member number matches a fax entry of referAbbrList.
    /// </summary>
    [CLSCompliant(false)]
    public static void UpdateGroup(CGroupAbbrCollection targetList, CAbbrCollection referAbbrList, DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion oapVersion)
    {
      // Majors 3 to 50 inclusive put every group under "Send" and never read referAbbrList; majors
      // below 3 and from 51 up take the fax/scan split below.
      if (((Version) oapVersion).Major >= 3 && ((Version) oapVersion).Major < 51)
      {
        foreach (CGroupAbbr target in (CollectionBase) targetList)
          target.SendGroup = "Send";
      }
      else
      {
        // Fax entry numbers are stored in their Convert.ToInt32 form, so "0012" is stored as "12"
        // and a null AbbrNo as "0"; a non-numeric AbbrNo throws out of this method, which has no
        // catch.
        StringCollection faxAbbrNos = new StringCollection();
        foreach (CAbbr referAbbr in (CollectionBase) referAbbrList)
        {
          if (CVersionConvertUtility.IsFaxAddress(referAbbr))
            faxAbbrNos.Add(Convert.ToInt32(referAbbr.AbbrNo).ToString());
        }
        foreach (CGroupAbbr target in (CollectionBase) targetList)
        {
          bool hasFaxMember = false;
          // Contains is an exact string match, so a member written as "0012" in AbbrNoList does
          // not match the stored "12"; the first match ends the search.
          foreach (string abbrNo in (CollectionBase) target.AbbrNoList)
          {
            if (faxAbbrNos.Contains(abbrNo))
            {
              hasFaxMember = true;
              break;
            }
          }
          // A group with at least one fax member becomes "Fax" and is also set to "Monochrome"; a
          // group with no fax member, including an empty one, becomes "Scan".
          if (hasFaxMember)
          {
            target.SendGroup = "Fax";
            target.Model = "Monochrome";
          }
          else
            target.SendGroup = "Scan";
        }
      }
    }

    /// <summary>
    /// Reduces a program key to the data its SendMode needs, restores or defaults scan, job and
    /// print settings by version, and sets SendGroup last. faxAbbrList and faxGroupList hold the
    /// normalised numbers of fax address entries and fax groups for the IsFaxAddress lookup.
    /// Exceptions are discarded as in UpdateAbbr.
    /// </summary>
    [CLSCompliant(false)]
    public static void UpdateProgramKey(CProgramKey target, StringCollection faxAbbrList, StringCollection faxGroupList, DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion oapVersion, bool bSameDeviceSameOption)
    {
      try
      {
        // The same lower-case pass and snapshot as UpdateAbbr; every restore below reads
        // cprogramKey, never the partly cleared target.
        CVersionConvertUtility.updateBooleanData((object) target);
        CProgramKey cprogramKey = target.Copy();
        // All address modes, fax sub-configurations, the notification mode and the e-mail info are
        // nulled here; later steps bring back only what SendMode, the version and the
        // communication flag allow.
        target.SendConfiguration.AddressInfo.AbbrNo = null;
        target.SendConfiguration.AddressInfo.BoxMode = null;
        target.SendConfiguration.AddressInfo.EmailMode = null;
        target.SendConfiguration.AddressInfo.FaxMode = null;
        target.SendConfiguration.AddressInfo.FtpServerMode = null;
        target.SendConfiguration.AddressInfo.GroupAbbrNo = null;
        target.SendConfiguration.AddressInfo.IfaxMode = null;
        target.SendConfiguration.AddressInfo.IPAddressFaxMode = null;
        target.SendConfiguration.AddressInfo.SipFaxMode = null;
        target.SendConfiguration.AddressInfo.SmbMode = null;
        target.SendConfiguration.AddressInfo.IPFaxT38 = (CProgramKey.CAddressInfo.CIPFaxT38) null;
        // The string flags take the snapshot's boolean accessors lower-cased, so true becomes
        // "true" and false becomes "false".
        target.EnableCommunicationSetting = cprogramKey.IsEnableCommunicationSetting.ToString().ToLower();
        target.EnableScanSetting = cprogramKey.IsEnableScanSetting.ToString().ToLower();
        target.FaxConfiguration.FaxCommonMode = null;
        target.FaxConfiguration.FaxSendMode = null;
        target.FaxConfiguration.IfaxMode = null;
        target.FaxConfiguration.NetworkFaxMode = (CProgramKey.CFaxConfiguration.CNetworkFaxMode) null;
        target.SendConfiguration.NotificationMode = null;
        target.SendConfiguration.EmailInfo = null;
        // This is forced before the switch on purpose: in major 51 the "Fax" case then always
        // copies FaxSendMode, and the notification and e-mail info are restored further down.
        if (((Version) oapVersion).Major == 51)
          target.IsEnableCommunicationSetting = true;
        // The cases restore more fax data than UpdateAbbr: Ifax, SipFax and IPAddressFax also copy
        // FaxSendMode, and Abbr and GroupAbbr copy fax settings when the referenced number is in
        // the fax lists.
        switch (target.SendConfiguration.AddressInfo.SendMode)
        {
          case "Email":
            target.SendConfiguration.AddressInfo.EmailMode = cprogramKey.SendConfiguration.AddressInfo.EmailMode;
            break;
          case "Smb":
            target.SendConfiguration.AddressInfo.SmbMode = cprogramKey.SendConfiguration.AddressInfo.SmbMode;
            break;
          case "Box":
            target.SendConfiguration.AddressInfo.BoxMode = cprogramKey.SendConfiguration.AddressInfo.BoxMode;
            break;
          case "Ifax":
            target.SendConfiguration.AddressInfo.IfaxMode = cprogramKey.SendConfiguration.AddressInfo.IfaxMode;
            target.FaxConfiguration.IfaxMode = cprogramKey.FaxConfiguration.IfaxMode.Copy();
            target.FaxConfiguration.FaxCommonMode = cprogramKey.FaxConfiguration.FaxCommonMode.Copy();
            target.FaxConfiguration.FaxSendMode = cprogramKey.FaxConfiguration.FaxSendMode.Copy();
            break;
          case "Fax":
            target.SendConfiguration.AddressInfo.FaxMode = cprogramKey.SendConfiguration.AddressInfo.FaxMode;
            target.FaxConfiguration.FaxCommonMode = cprogramKey.FaxConfiguration.FaxCommonMode.Copy();
            // FaxSendMode comes back for a plain "Fax" key only when communication settings are
            // enabled at this point; the FaxCapability check further down comes too late to affect
            // this case.
            if (target.IsEnableCommunicationSetting)
            {
              target.FaxConfiguration.FaxSendMode = cprogramKey.FaxConfiguration.FaxSendMode.Copy();
              break;
            }
            break;
          case "Ftp":
            target.SendConfiguration.AddressInfo.FtpServerMode = cprogramKey.SendConfiguration.AddressInfo.FtpServerMode;
            break;
          case "SipFax":
            target.SendConfiguration.AddressInfo.SipFaxMode = cprogramKey.SendConfiguration.AddressInfo.SipFaxMode;
            target.FaxConfiguration.NetworkFaxMode = cprogramKey.FaxConfiguration.NetworkFaxMode.Copy();
            target.FaxConfiguration.FaxCommonMode = cprogramKey.FaxConfiguration.FaxCommonMode.Copy();
            target.FaxConfiguration.FaxSendMode = cprogramKey.FaxConfiguration.FaxSendMode.Copy();
            break;
          case "IPAddressFax":
            target.SendConfiguration.AddressInfo.IPAddressFaxMode = cprogramKey.SendConfiguration.AddressInfo.IPAddressFaxMode;
            target.FaxConfiguration.NetworkFaxMode = cprogramKey.FaxConfiguration.NetworkFaxMode.Copy();
            target.FaxConfiguration.FaxCommonMode = cprogramKey.FaxConfiguration.FaxCommonMode.Copy();
            target.FaxConfiguration.FaxSendMode = cprogramKey.FaxConfiguration.FaxSendMode.Copy();
            break;
          case "Abbr":
            target.SendConfiguration.AddressInfo.AbbrNo = cprogramKey.SendConfiguration.AddressInfo.AbbrNo;
            // The number is restored first because IsFaxAddress reads it from target; for example
            // AbbrNo "005" is looked up as "5" in faxAbbrList.
            if (CVersionConvertUtility.IsFaxAddress(target, faxAbbrList, faxGroupList))
            {
              target.FaxConfiguration.FaxCommonMode = cprogramKey.FaxConfiguration.FaxCommonMode.Copy();
              target.FaxConfiguration.FaxSendMode = cprogramKey.FaxConfiguration.FaxSendMode.Copy();
              break;
            }
            break;
          case "GroupAbbr":
            target.SendConfiguration.AddressInfo.GroupAbbrNo = cprogramKey.SendConfiguration.AddressInfo.GroupAbbrNo;
            if (CVersionConvertUtility.IsFaxAddress(target, faxAbbrList, faxGroupList))
            {
              target.FaxConfiguration.FaxCommonMode = cprogramKey.FaxConfiguration.FaxCommonMode.Copy();
              target.FaxConfiguration.FaxSendMode = cprogramKey.FaxConfiguration.FaxSendMode.Copy();
              break;
            }
            break;
        }
        // The check is an exact match on lower-case "true", which updateBooleanData has already
        // produced from any casing; a key with fax capability thus gets its notification and
        // e-mail info back even with communication settings off.
        if ("true".Equals(cprogramKey.FaxConfiguration.FaxCommonMode.FaxCapability))
          target.IsEnableCommunicationSetting = true;
        // When this stays false, NotificationMode and EmailInfo remain null from the clearing
        // step.
        if (target.IsEnableCommunicationSetting)
        {
          target.SendConfiguration.NotificationMode = cprogramKey.SendConfiguration.NotificationMode.Copy();
          target.SendConfiguration.EmailInfo = cprogramKey.SendConfiguration.EmailInfo.Copy();
        }
        // FaxCommonMode is non-null only when the switch restored it, so keys for e-mail, SMB, box
        // and FTP, and non-fax Abbr or GroupAbbr keys, skip these fix-ups.
        if (target.FaxConfiguration != null && target.FaxConfiguration.FaxCommonMode != null)
        {
          target.FaxConfiguration.FaxCommonMode.InOutSide = null;
          target.FaxConfiguration.FaxCommonMode.NumberOfOriginal = null;
          // Major 51 uses the same ECM/V34 rule as UpdateAbbr and also fills missing FaxSendMode
          // fields with disabled values, so FCode, PasswordSend and Timer.Enable are "False"
          // rather than absent.
          if (((Version) oapVersion).Major == 51)
          {
            if (!target.FaxConfiguration.FaxCommonMode.IsV34ModemOFF && target.FaxConfiguration.FaxCommonMode.IsEcmOFF)
              target.FaxConfiguration.FaxCommonMode.IsEcmOFF = false;
            if (target.FaxConfiguration.FaxSendMode.FCode == null)
              target.FaxConfiguration.FaxSendMode.FCode = "False";
            if (target.FaxConfiguration.FaxSendMode.PasswordSend == null)
              target.FaxConfiguration.FaxSendMode.PasswordSend = "False";
            if (target.FaxConfiguration.FaxSendMode.Timer == null)
            {
              target.FaxConfiguration.FaxSendMode.Timer = new DRADEVIO.bt.psa.v3.DataObjectV30B.Device.Address.Parameter.CTimer();
              target.FaxConfiguration.FaxSendMode.Timer.Enable = "False";
            }
          }
          else if (target.FaxConfiguration.FaxCommonMode.IsV34ModemOFF && target.FaxConfiguration.FaxCommonMode.IsEcmOFF)
            target.FaxConfiguration.FaxCommonMode.IsV34ModemOFF = false;
        }
        // A key moved between differing devices or options never keeps its scan settings, so in
        // major 51 it always falls to the default branch below.
        if (!bSameDeviceSameOption)
          target.IsEnableScanSetting = false;
        // Three outcomes follow: restore selected job, scan and print settings from the snapshot;
        // in major 51 fill fixed defaults; otherwise drop all three configurations.
        if (target.IsEnableScanSetting)
        {
          // Each sub-object is copied whole and then emptied with clearSubObject, so only the
          // fields reassigned right after it keep their values and every other field stays null.
          target.JobCommonConfiguration = cprogramKey.JobCommonConfiguration.Copy();
          CVersionConvertUtility.clearSubObject((object) target.JobCommonConfiguration.JobInfo);
          target.JobCommonConfiguration.JobInfo.ProofPrint = null;
          target.JobCommonConfiguration.JobInfo.JobName = cprogramKey.JobCommonConfiguration.JobInfo.JobName;
          CVersionConvertUtility.clearSubObject((object) target.JobCommonConfiguration.ColorInfo);
          target.JobCommonConfiguration.ColorInfo.GlossMode = null;
          target.JobCommonConfiguration.ColorInfo.AutoInfo = cprogramKey.JobCommonConfiguration.ColorInfo.AutoInfo;
          target.JobCommonConfiguration.ColorInfo.Mode = cprogramKey.JobCommonConfiguration.ColorInfo.Mode;
          // Major 51 turns a "FullColor" mode into "Grayscale"; any other mode is kept as
          // restored.
          if (((Version) oapVersion).Major == 51 && target.JobCommonConfiguration.ColorInfo.Mode == "FullColor")
            target.JobCommonConfiguration.ColorInfo.Mode = "Grayscale";
          CVersionConvertUtility.clearSubObject((object) target.JobCommonConfiguration.ImageAdjust);
          target.JobCommonConfiguration.ImageAdjust.AutoExpo = cprogramKey.JobCommonConfiguration.ImageAdjust.AutoExpo;
          target.JobCommonConfiguration.ImageAdjust.BackGroundDensity = cprogramKey.JobCommonConfiguration.ImageAdjust.BackGroundDensity;
          target.JobCommonConfiguration.ImageAdjust.Brightness = cprogramKey.JobCommonConfiguration.ImageAdjust.Brightness;
          target.JobCommonConfiguration.ImageAdjust.MonochromeDensity = cprogramKey.JobCommonConfiguration.ImageAdjust.MonochromeDensity;
          target.JobCommonConfiguration.ImageAdjust.GroundAdjustmentMode = cprogramKey.JobCommonConfiguration.ImageAdjust.GroundAdjustmentMode;
          // Sharpness is restored only for majors from 51 up; for lower versions clearSubObject
          // leaves it null.
          if (((Version) oapVersion).Major >= 51)
            target.JobCommonConfiguration.ImageAdjust.Sharpness = cprogramKey.JobCommonConfiguration.ImageAdjust.Sharpness;
          // For a non-fax key the scan configuration stays a whole copy; only a fax key goes
          // through the clearing and selective restore below.
          target.ScanConfiguration = cprogramKey.ScanConfiguration.Copy();
          if (CVersionConvertUtility.IsFaxAddress(target, faxAbbrList, faxGroupList))
          {
            CVersionConvertUtility.clearSubObject((object) target.ScanConfiguration);
            target.ScanConfiguration.NegPosReverse = null;
            target.ScanConfiguration.Mirror = null;
            target.ScanConfiguration.DuplexMode = cprogramKey.ScanConfiguration.DuplexMode;
            target.ScanConfiguration.CoverAndDuplex = cprogramKey.ScanConfiguration.CoverAndDuplex;
            target.ScanConfiguration.DividedReading = cprogramKey.ScanConfiguration.DividedReading;
            target.ScanConfiguration.Thick = cprogramKey.ScanConfiguration.Thick;
            // Thick, NoImageAreaErase and FullRangeImage each default to "false" when the snapshot
            // holds null or an empty string.
            if (target.ScanConfiguration.Thick == null || target.ScanConfiguration.Thick.Equals(""))
              target.ScanConfiguration.Thick = "false";
            target.ScanConfiguration.NoImageAreaErase = cprogramKey.ScanConfiguration.NoImageAreaErase;
            if (target.ScanConfiguration.NoImageAreaErase == null || "".Equals(target.ScanConfiguration.NoImageAreaErase))
              target.ScanConfiguration.NoImageAreaErase = "false";
            target.ScanConfiguration.FullRangeImage = cprogramKey.ScanConfiguration.FullRangeImage;
            if (target.ScanConfiguration.FullRangeImage == null || "".Equals(target.ScanConfiguration.FullRangeImage))
              target.ScanConfiguration.FullRangeImage = "false";
            target.ScanConfiguration.DoneStamp = cprogramKey.ScanConfiguration.DoneStamp;
            target.ScanConfiguration.OriginalOrientation = cprogramKey.ScanConfiguration.OriginalOrientation.Copy();
            target.ScanConfiguration.OriginalImage = cprogramKey.ScanConfiguration.OriginalImage.Copy();
            target.ScanConfiguration.OriginalSize = cprogramKey.ScanConfiguration.OriginalSize.Copy();
            // With automatic size detection on, the explicit dimension, size code and feed
            // direction are dropped, so only the automatic setting remains.
            if (target.ScanConfiguration.OriginalSize.AutoInfo.Equals("true"))
            {
              target.ScanConfiguration.OriginalSize.Dimension = (CProgramKey.CScanConfiguration.COriginalSize.CDimension) null;
              target.ScanConfiguration.OriginalSize.SizeCode = null;
              target.ScanConfiguration.OriginalSize.FeedDirection = null;
            }
            target.ScanConfiguration.SpecialOriginModeType = cprogramKey.ScanConfiguration.SpecialOriginModeType;
            target.ScanConfiguration.Resolution = cprogramKey.ScanConfiguration.Resolution.Copy();
            // The copied Resolution keeps everything but Dpi; FaxResolution is carried separately
            // on the next line.
            target.ScanConfiguration.Resolution.Dpi = null;
            target.ScanConfiguration.FaxResolution = cprogramKey.ScanConfiguration.FaxResolution.Copy();
            target.ScanConfiguration.FileFormat = cprogramKey.ScanConfiguration.FileFormat;
            target.ScanConfiguration.PdfMergeType = cprogramKey.ScanConfiguration.PdfMergeType;
            target.ScanConfiguration.OutputPageMode = cprogramKey.ScanConfiguration.OutputPageMode;
            target.ScanConfiguration.OriginalErase = cprogramKey.ScanConfiguration.OriginalErase.Copy();
            target.ScanConfiguration.Bind = cprogramKey.ScanConfiguration.Bind.Copy();
            // As with OriginalSize, automatic binding drops the explicit direction, enable flag
            // and value.
            if (target.ScanConfiguration.Bind.AutoInfo.Equals("true"))
            {
              target.ScanConfiguration.Bind.Direction = null;
              target.ScanConfiguration.Bind.Enable = null;
              target.ScanConfiguration.Bind.Value = null;
            }
            target.ScanConfiguration.BookCopy = cprogramKey.ScanConfiguration.BookCopy.Copy();
            target.ScanConfiguration.PageUnit = cprogramKey.ScanConfiguration.PageUnit;
            target.ScanConfiguration.SearchablePdf = cprogramKey.ScanConfiguration.SearchablePdf.Copy();
            target.ScanConfiguration.OutlinePdf = cprogramKey.ScanConfiguration.OutlinePdf;
            target.ScanConfiguration.Pdf_A = cprogramKey.ScanConfiguration.Pdf_A;
            target.ScanConfiguration.LinearizedPdf = cprogramKey.ScanConfiguration.LinearizedPdf;
            target.ScanConfiguration.WhitePaperRemoval = cprogramKey.ScanConfiguration.WhitePaperRemoval;
            // Version 7.1 forces thin-paper and despeckle modes to "Off" and changes
            // "MixedDiffWidth" to "MixedSameWidth"; other values and other versions keep the
            // snapshot values. Both sides of the & are always evaluated.
            if (((Version) oapVersion).Major == 7 & ((Version) oapVersion).Minor == 1)
            {
              target.ScanConfiguration.ThinPaperOriginMode = "Off";
              target.ScanConfiguration.DespeckleOriginMode = "Off";
              if (cprogramKey.ScanConfiguration.SpecialOriginModeType == "MixedDiffWidth")
                target.ScanConfiguration.SpecialOriginModeType = "MixedSameWidth";
              else
                target.ScanConfiguration.SpecialOriginModeType = cprogramKey.ScanConfiguration.SpecialOriginModeType;
            }
            else
            {
              target.ScanConfiguration.ThinPaperOriginMode = cprogramKey.ScanConfiguration.ThinPaperOriginMode;
              target.ScanConfiguration.DespeckleOriginMode = cprogramKey.ScanConfiguration.DespeckleOriginMode;
              target.ScanConfiguration.SpecialOriginModeType = cprogramKey.ScanConfiguration.SpecialOriginModeType;
            }
            target.ScanConfiguration.OfficeOpenXml = cprogramKey.ScanConfiguration.OfficeOpenXml.Copy();
          }
          // Print settings keep only TextPrintInfo with its four stamp objects; every other print
          // field is null after clearSubObject.
          target.PrintConfiguration = cprogramKey.PrintConfiguration.Copy();
          CVersionConvertUtility.clearSubObject((object) target.PrintConfiguration);
          target.PrintConfiguration.TextPrintInfo = cprogramKey.PrintConfiguration.TextPrintInfo.Copy();
          CVersionConvertUtility.clearSubObject((object) target.PrintConfiguration.TextPrintInfo);
          target.PrintConfiguration.TextPrintInfo.Stamp = cprogramKey.PrintConfiguration.TextPrintInfo.Stamp.Copy();
          target.PrintConfiguration.TextPrintInfo.DateStamp = cprogramKey.PrintConfiguration.TextPrintInfo.DateStamp.Copy();
          target.PrintConfiguration.TextPrintInfo.PageStamp = cprogramKey.PrintConfiguration.TextPrintInfo.PageStamp.Copy();
          target.PrintConfiguration.TextPrintInfo.HeaderFooterStamp = cprogramKey.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.Copy();
          // A stamp whose Enable is "" or "false" is emptied to nothing but Enable="false"; an
          // enabled stamp keeps all its copied fields.
          if ("".Equals(target.PrintConfiguration.TextPrintInfo.Stamp.Enable) || target.PrintConfiguration.TextPrintInfo.Stamp.Enable.Equals("false"))
          {
            CVersionConvertUtility.clearSubObject((object) target.PrintConfiguration.TextPrintInfo.Stamp);
            target.PrintConfiguration.TextPrintInfo.Stamp.Enable = "false";
          }
          if ("".Equals(target.PrintConfiguration.TextPrintInfo.DateStamp.Enable) || target.PrintConfiguration.TextPrintInfo.DateStamp.Enable.Equals("false"))
          {
            CVersionConvertUtility.clearSubObject((object) target.PrintConfiguration.TextPrintInfo.DateStamp);
            target.PrintConfiguration.TextPrintInfo.DateStamp.Enable = "false";
          }
          if ("".Equals(target.PrintConfiguration.TextPrintInfo.PageStamp.Enable) || target.PrintConfiguration.TextPrintInfo.PageStamp.Enable.Equals("false"))
          {
            CVersionConvertUtility.clearSubObject((object) target.PrintConfiguration.TextPrintInfo.PageStamp);
            target.PrintConfiguration.TextPrintInfo.PageStamp.Enable = "false";
          }
          // The header/footer stamp uses "Off" instead of "false" as its disabled value, in both
          // the test and the reset.
          if ("".Equals(target.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.Enable) || target.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.Enable.Equals("Off"))
          {
            CVersionConvertUtility.clearSubObject((object) target.PrintConfiguration.TextPrintInfo.HeaderFooterStamp);
            target.PrintConfiguration.TextPrintInfo.HeaderFooterStamp.Enable = "Off";
          }
          // Numbering is dropped in every restore case, whatever the snapshot held.
          target.PrintConfiguration.TextPrintInfo.Numbering = null;
        }
        else if (((Version) oapVersion).Major == 51)
        {
          if (CVersionConvertUtility.IsFaxAddress(target, faxAbbrList, faxGroupList))
            target.SendConfiguration.SendGroup = "Fax";
          else
            target.SendConfiguration.SendGroup = "Scan";
          target.IsEnableScanSetting = true;
          // "Text" is the default here; the switch below keeps it for "Fax" and changes it to
          // "TextPhoto" for "Scan".
          target.ScanConfiguration.OriginalImage.Type = "Text";
          // A fax key defaults to 200x100 dpi and a scan key to 300x300 dpi.
          switch (target.SendConfiguration.SendGroup)
          {
            case "Fax":
              target.ScanConfiguration.Resolution.Type = "Dpi200x100";
              target.ScanConfiguration.OriginalImage.Type = "Text";
              break;
            case "Scan":
              target.ScanConfiguration.Resolution.Type = "Dpi300x300";
              target.ScanConfiguration.OriginalImage.Type = "TextPhoto";
              break;
          }
          // Manual A4 size with a 30 by 30 dimension, frame erase on and PDF output are fixed
          // values written for every major 51 key that reaches this branch.
          target.ScanConfiguration.OriginalOrientation.Direction = "Left";
          target.ScanConfiguration.OriginalSize.AutoInfo = bool.FalseString;
          target.ScanConfiguration.OriginalSize.SizeCode = "A4";
          target.ScanConfiguration.OriginalSize.Dimension.X = "30";
          target.ScanConfiguration.OriginalSize.Dimension.Y = "30";
          target.ScanConfiguration.OriginalErase.IsFrameErase = true;
          target.ScanConfiguration.FileFormat = "Pdf";
          target.JobCommonConfiguration.ColorInfo.IsAutoInfo = false;
          target.JobCommonConfiguration.ColorInfo.Mode = "Black";
          // Notification is switched off and its recipient emptied, and the subject and contents
          // numbers are set to "0".
          target.SendConfiguration.NotificationMode.IsNotification = false;
          target.SendConfiguration.NotificationMode.EmailMode.ToInfo = string.Empty;
          target.SendConfiguration.EmailInfo.SubjectNo = "0";
          target.SendConfiguration.EmailInfo.ContentsNo = "0";
          // The fax send defaults are written only when a FaxSendMode survived the earlier steps,
          // so non-fax keys skip them.
          if (target.FaxConfiguration != null && target.FaxConfiguration.FaxSendMode != null)
          {
            target.FaxConfiguration.FaxSendMode.FCode = bool.FalseString;
            target.FaxConfiguration.FaxSendMode.PasswordSend = bool.FalseString;
            target.FaxConfiguration.FaxSendMode.Timer.IsEnable = false;
          }
          target.JobCommonConfiguration.ImageAdjust.BackGroundDensity = "0";
          target.ScanConfiguration.IsDuplexMode = false;
          target.ScanConfiguration.IsCoverAndDuplex = false;
        }
        else
        {
          // Below major 51, a key without scan settings sends no job, print or scan configuration
          // at all.
          target.JobCommonConfiguration = (CProgramKey.CJobCommonConfiguration) null;
          target.PrintConfiguration = (CProgramKey.CPrintConfiguration) null;
          target.ScanConfiguration = (CProgramKey.CScanConfiguration) null;
        }
        // SendGroup is set last for every key: majors 3 to 50 get "Send", and other majors get
        // "Fax" or "Scan" from the same IsFaxAddress test used above.
        if (((Version) oapVersion).Major >= 3 && ((Version) oapVersion).Major < 51)
          target.SendConfiguration.SendGroup = "Send";
        else if (CVersionConvertUtility.IsFaxAddress(target, faxAbbrList, faxGroupList))
          target.SendConfiguration.SendGroup = "Fax";
        else
          target.SendConfiguration.SendGroup = "Scan";
      }
      catch (Exception ex)
      {
      }
    }

    /// <summary>
    /// Sets every public field returned by GetFields to null on target and leaves properties
    /// untouched; a type whose direct base is CollectionBase is left as it is.
    /// </summary>
    private static void clearSubObject(object target)
    {
      Type type = target.GetType();
      FieldInfo[] fields = type.GetFields();
      // Collection types are skipped, so an object derived straight from CollectionBase keeps its
      // items.
      if (type.BaseType.Name.Equals("CollectionBase"))
        return;
      foreach (FieldInfo fieldInfo in fields)
        fieldInfo.SetValue(target, (object) null);
    }

    /// <summary>
    /// Recursively rewrites string fields equal to "true" or "false" in any casing into lower case,
    /// and walks through every non-string reference field. A null nested object is passed over.
    /// A cyclic object graph would recurse without end.
    /// </summary>
    private static void updateBooleanData(object target)
    {
      Type type = target.GetType();
      FieldInfo[] fields = type.GetFields();
      // Collection objects are not walked, so strings held in items of a CollectionBase collection
      // keep their original casing.
      if (type.BaseType.Name.Equals("CollectionBase"))
        return;
      string lower = null;
      object o = (object) null;
      try
      {
        foreach (FieldInfo fieldInfo in fields)
        {
          // String fields are picked by type name; only exact case-insensitive matches of "true"
          // or "false" are rewritten, so "True" becomes "true" while "yes" or "1" stays as it is.
          if (fieldInfo.FieldType.Name.Equals("String"))
          {
            o = Convert.ToString(fieldInfo.GetValue(target));
            if (o != null)
            {
              lower = Convert.ToString(o);
              if (lower.ToLower().Equals("false"))
              {
                lower = "false";
                fieldInfo.SetValue(target, (object) lower);
              }
              else if (lower.ToLower().Equals("true"))
              {
                lower = "true";
                fieldInfo.SetValue(target, (object) lower);
              }
            }
          }
          else if (!fieldInfo.FieldType.IsValueType)
          {
            // Every non-value-type field that is not a string is walked recursively; each level
            // has its own catch, so an exception stops only the remaining fields of that level.
            o = fieldInfo.GetValue(target);
            if (o != null)
              CVersionConvertUtility.updateBooleanData(o);
          }
        }
      }
      catch (Exception ex)
      {
      }
    }

    /// <summary>
    /// Reports an address entry as fax when its SendMode is "Fax", "Ifax", "SipFax" or
    /// "IPAddressFax"; a null entry or any null part of the path to SendMode gives false.
    /// </summary>
    public static bool IsFaxAddress(CAbbr target)
    {
      if (target == null || target.SendConfiguration == null || target.SendConfiguration.AddressInfo == null || target.SendConfiguration.AddressInfo.SendMode == null)
        return false;
      switch (target.SendConfiguration.AddressInfo.SendMode)
      {
        case "Fax":
        case "Ifax":
        case "SipFax":
        case "IPAddressFax":
          return true;
        default:
          return false;
      }
    }

    /// <summary>
    /// Like the address-entry overload, but a key that points to an address entry or a group counts
    /// as fax when the referenced number is in the matching list.
    /// </summary>
    public static bool IsFaxAddress(
      CProgramKey target,
      StringCollection faxAbbrList,
      StringCollection faxGroupList)
    {
      if (target == null || target.SendConfiguration == null || target.SendConfiguration.AddressInfo == null || target.SendConfiguration.AddressInfo.SendMode == null)
        return false;
      switch (target.SendConfiguration.AddressInfo.SendMode)
      {
        case "Fax":
        case "Ifax":
        case "SipFax":
        case "IPAddressFax":
          return true;
        case "Abbr":
          // The number is normalised with Convert.ToInt32 before the lookup, so "007" is looked up
          // as "7" and null as "0"; the lists must hold numbers in that form for a match.
          if (faxAbbrList.Contains(Convert.ToInt32(target.SendConfiguration.AddressInfo.AbbrNo).ToString()))
            return true;
          break;
        case "GroupAbbr":
          if (faxGroupList.Contains(Convert.ToInt32(target.SendConfiguration.AddressInfo.GroupAbbrNo).ToString()))
            return true;
          break;
      }
      // Any other SendMode, and a reference that is not found, reports non-fax.
      return false;
    }

    /// <summary>
    /// Adapts authentication settings for the target version in three separate stages: print values
    /// below major 51, track type handling for majors below 5 or from 51 up, and the public-user
    /// rule for versions below 4.1.
    /// </summary>
    [CLSCompliant(false)]
    public static void UpdateAuth(CAuthentication targetAuth, DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion oapVersion, bool bTrackTypeConv, string sSysObjID)
    {
      // Below major 51, a print value of "tonersave" in any casing becomes "true" for each user
      // and each track; for the public user this happens only when sSysObjID matches IsCitrineS
      // and public-user mode is on.
      if (((Version) oapVersion).Major < 51)
      {
        if (CVersionConvertUtility.IsCitrineS(sSysObjID) && targetAuth.AuthSetting.PublicUserSetting != null && targetAuth.AuthSetting.AuthMode.IsPublicUser)
        {
          if (targetAuth.AuthSetting.PublicUserSetting.BwPrint.Print.ToUpper().Equals("tonersave".ToUpper()))
            targetAuth.AuthSetting.PublicUserSetting.BwPrint.Print = "true";
          if (targetAuth.AuthSetting.PublicUserSetting.ColorPrint.Print.ToUpper().Equals("tonersave".ToUpper()))
            targetAuth.AuthSetting.PublicUserSetting.ColorPrint.Print = "true";
        }
        // Users and tracks are handled by index over their collection count; a null collection is
        // skipped.
        if (targetAuth.UserCollection != null)
        {
          int userCount = ((CollectionBase) targetAuth.UserCollection).Count;
          for (int index = 0; index < userCount; ++index)
          {
            if (targetAuth.UserCollection[index].AuthUserSetting.BwPrint.Print.ToUpper().Equals("tonersave".ToUpper()))
              targetAuth.UserCollection[index].AuthUserSetting.BwPrint.Print = "true";
            if (targetAuth.UserCollection[index].AuthUserSetting.ColorPrint.Print.ToUpper().Equals("tonersave".ToUpper()))
              targetAuth.UserCollection[index].AuthUserSetting.ColorPrint.Print = "true";
          }
        }
        if (targetAuth.TrackCollection != null)
        {
          int trackCount = ((CollectionBase) targetAuth.TrackCollection).Count;
          for (int index = 0; index < trackCount; ++index)
          {
            if (targetAuth.TrackCollection[index].TrackSetting.BwPrint.Print.ToUpper().Equals("tonersave".ToUpper()))
              targetAuth.TrackCollection[index].TrackSetting.BwPrint.Print = "true";
            if (targetAuth.TrackCollection[index].TrackSetting.ColorPrint.Print.ToUpper().Equals("tonersave".ToUpper()))
              targetAuth.TrackCollection[index].TrackSetting.ColorPrint.Print = "true";
          }
        }
      }
      // Majors 5 to 50 keep "UserSelect"; other majors change it to one of two fixed track types.
      if (((Version) oapVersion).Major < 5 || ((Version) oapVersion).Major >= 51)
      {
        // With bTrackTypeConv true the track type becomes "OnWithUserAuthentication" and user data
        // stays untouched; with false it becomes "AccountPassword" and every user's TrackID and
        // TrackName are emptied.
        if (targetAuth.AuthSetting.TrackMode.TrackType == "UserSelect")
        {
          if (bTrackTypeConv)
          {
            targetAuth.AuthSetting.TrackMode.TrackType = "OnWithUserAuthentication";
          }
          else
          {
            targetAuth.AuthSetting.TrackMode.TrackType = "AccountPassword";
            if (targetAuth.UserCollection != null)
            {
              foreach (CUserInfo user in (CollectionBase) targetAuth.UserCollection)
              {
                user.AuthUserSetting.TrackID = "";
                user.AuthUserSetting.TrackName = "";
              }
            }
          }
        }
      }
      // The last stage runs only for versions below 4.1: major 5 or above returns here, and so
      // does 4.1 or higher, while 4.0 and any 3.x continue.
      if (((Version) oapVersion).Major > 4)
        return;
      if (((Version) oapVersion).Major == 4 && ((Version) oapVersion).Minor >= 1)
        return;
      // Public-user mode is switched off only when simple authentication is AccountLogin, the
      // authentication type is not server, tracking is not combined with authentication, and
      // public-user mode is on.
      if (targetAuth.AuthSetting.SimpleAuthenticateMode == CAuthSetting.EAuthModeSimple.AccountLogin && !targetAuth.AuthSetting.AuthMode.IsAuthTypeServer() && !targetAuth.AuthSetting.IsTrackWithAuthentication && targetAuth.AuthSetting.AuthMode.IsPublicUser)
        targetAuth.AuthSetting.AuthMode.IsPublicUser = false;
    }

    /// <summary>
    /// Changes sourceAuth so it keeps only the device authentication that targetAuth, the version
    /// and the card abilities in oCanCard allow; targetAuth is only read. Anything that is not
    /// allowed resets sourceAuth to "None" with a new, empty card setting.
    /// </summary>
    [CLSCompliant(false)]
    public static void UpdateAuthDeviceSetting(
      CEnableCardType oCanCard,
      CAuthDeviceSetting targetAuth,
      CAuthDeviceSetting sourceAuth,
      DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion oapVersion)
    {
      // A target without device authentication drops both card and biometric data, and the
      // method becomes "None" with them.
      if (targetAuth.DeviceAuthMethod.Equals("None"))
      {
        sourceAuth.CardAuthSetting = new CCardAuthSetting();
        sourceAuth.BiometricAuthSetting = new CBiometricAuthSetting();
        sourceAuth.DeviceAuthMethod = "None";
      }
      else if (!targetAuth.DeviceAuthMethod.Equals(sourceAuth.DeviceAuthMethod))
      {
        sourceAuth.CardAuthSetting = new CCardAuthSetting();
        sourceAuth.BiometricAuthSetting = new CBiometricAuthSetting();
        sourceAuth.DeviceAuthMethod = "None";
      }
      else if (targetAuth.DeviceAuthMethod.Equals("BiometricAuth"))
      {
        // Biometric authentication always drops the card setting; the biometric data survives
        // unless the target device type is "Au102" and the major is not 4. For example Au102 with
        // major 5 resets to "None", while Au102 with major 4 is kept.
        sourceAuth.CardAuthSetting = new CCardAuthSetting();
        if (!targetAuth.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au102") || ((Version) oapVersion).Major == 4)
          return;
        sourceAuth.DeviceAuthMethod = "None";
        sourceAuth.BiometricAuthSetting = new CBiometricAuthSetting();
      }
      else
      {
        // With any method other than "CardAuth" left here, sourceAuth stays as it is.
        if (!targetAuth.DeviceAuthMethod.Equals("CardAuth"))
          return;
        sourceAuth.BiometricAuthSetting = new CBiometricAuthSetting();
        // Card authentication first drops biometric data; versions below 3.1, that is majors below
        // 3 or exactly 3.0, cannot keep any card type.
        if (((Version) oapVersion).Major < 3 || ((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor == 0)
        {
          sourceAuth.DeviceAuthMethod = "None";
          sourceAuth.CardAuthSetting = new CCardAuthSetting();
        }
        else
        {
          // Each card type goes through up to three gates: a version check, the matching oCanCard
          // flag, and the target's data type. An unlisted data type keeps its card setting.
          switch (sourceAuth.AuthDataType)
          {
            // For Mifare, and likewise for Felica, FeliCaPrivate, FeliCaGeneral, Ssfc, MifarePid
            // and LegicPid, a target that uses Hid or Mixing is incompatible and resets the
            // source.
            case CAuthDeviceSetting.AuthDataTypeEnum.Mifare:
              if (!oCanCard.EnableMifare)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              break;
            case CAuthDeviceSetting.AuthDataTypeEnum.Felica:
              if (!oCanCard.EnableFelica)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              break;
            // Hid is not allowed on versions 3.2 and 3.25; minor 25 is compared as the number 25,
            // so it needs its own test.
            case CAuthDeviceSetting.AuthDataTypeEnum.Hid:
              if (((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor == 2 || ((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor == 25)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableHid)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              // Hid, Mixing and MifareFeliCaInteroperability use the opposite target rule: they
              // are kept only when the target data type is Hid or Mixing.
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
                break;
              sourceAuth.DeviceAuthMethod = "None";
              sourceAuth.CardAuthSetting = new CCardAuthSetting();
              break;
            case CAuthDeviceSetting.AuthDataTypeEnum.FeliCaPrivate:
              // These types need at least version 3.4, and 3.25 is excluded separately because its
              // minor, 25, is not below 4 even though the version is not allowed.
              if (((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor < 4 || ((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor == 25)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableFcfCampus)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              break;
            case CAuthDeviceSetting.AuthDataTypeEnum.FeliCaGeneral:
              if (((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor < 4 || ((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor == 25)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableFcfGeneral)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              break;
            case CAuthDeviceSetting.AuthDataTypeEnum.Ssfc:
              if (((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor < 4 || ((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor == 25)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableSsfc)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              break;
            case CAuthDeviceSetting.AuthDataTypeEnum.MifarePid:
              if (((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor < 4 || ((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor == 25)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableMifarePid)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              break;
            case CAuthDeviceSetting.AuthDataTypeEnum.LegicPid:
              if (((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor < 4 || ((Version) oapVersion).Major == 3 && ((Version) oapVersion).Minor == 25)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableLegicPid)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              break;
            // Mixing and MifareFeliCaInteroperability both need major 4 or above; Mixing is
            // checked against the EnableHidiClass flag and the other type against EnableMultiple.
            case CAuthDeviceSetting.AuthDataTypeEnum.Mixing:
              if (((Version) oapVersion).Major < 4)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableHidiClass)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
                break;
              sourceAuth.DeviceAuthMethod = "None";
              sourceAuth.CardAuthSetting = new CCardAuthSetting();
              break;
            case CAuthDeviceSetting.AuthDataTypeEnum.MifareFeliCaInteroperability:
              if (((Version) oapVersion).Major < 4)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableMultiple)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Hid) || targetAuth.AuthDataType.Equals((object) CAuthDeviceSetting.AuthDataTypeEnum.Mixing))
                break;
              sourceAuth.DeviceAuthMethod = "None";
              sourceAuth.CardAuthSetting = new CCardAuthSetting();
              break;
            // Android needs major 6 or above and the EnableAndroid flag; it is the only card type
            // with no check on the target data type.
            case CAuthDeviceSetting.AuthDataTypeEnum.Android:
              if (((Version) oapVersion).Major < 6)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              if (!oCanCard.EnableAndroid)
              {
                sourceAuth.DeviceAuthMethod = "None";
                sourceAuth.CardAuthSetting = new CCardAuthSetting();
                break;
              }
              break;
          }
        }
      }
    }

    /// <summary>
    /// Changes the card type to "Mifare" in the cases below and in no others; the bulk card type is
    /// compared case-insensitively.
    /// </summary>
    [CLSCompliant(false)]
    public static void UpdateAuthDeviceSetting2Lines(
      ref CAuthDeviceSetting sourceAuth,
      CAppOption oAppOption)
    {
      if (oAppOption.BulkFunctionCardType.ToLower().Equals("Mifare".ToLower()))
      {
        // With a "mifare" bulk type, a source whose IsMifare() is already true, or whose
        // IsMifare2() is false, stays unchanged.
        if (sourceAuth.IsMifare() || !sourceAuth.IsMifare2())
          return;
        sourceAuth.CardAuthSetting.CardType = "Mifare";
      }
      else
      {
        // With a "felica" bulk type, only a CardType of exactly "FelicaPrivate" combined with
        // CardType2 "Mifare" is changed; any other bulk type leaves the source alone.
        if (!oAppOption.BulkFunctionCardType.ToLower().Equals("Felica".ToLower()) || sourceAuth.CardAuthSetting.CardType != "FelicaPrivate" || !(sourceAuth.CardAuthSetting.CardType2 == "Mifare"))
          return;
        sourceAuth.CardAuthSetting.CardType = "Mifare";
      }
    }

    /// <summary>
    /// Returns true when IsZusMnrvMonochro is set or the version is one of 3.22, 3.45, 4.21, 4.22,
    /// 5.12 or 5.1; major and minor are compared as numbers, so 5.1 and 5.12 are separate entries.
    /// </summary>
    [CLSCompliant(false)]
    public static bool IsMonochrome(
      DRADEVIO.OpenAPISDK.BaseLayer.DataModels.ExVersion target,
      bool IsZusMnrvMonochro)
    {
      return IsZusMnrvMonochro || ((Version) target).Major == 3 && ((Version) target).Minor == 22 || ((Version) target).Major == 3 && ((Version) target).Minor == 45 || ((Version) target).Major == 4 && ((Version) target).Minor == 21 || ((Version) target).Major == 4 && ((Version) target).Minor == 22 || ((Version) target).Major == 5 && ((Version) target).Minor == 12 || ((Version) target).Major == 5 && ((Version) target).Minor == 1;
    }

    /// <summary>
    /// Applies the monochrome conversion to the three second-form limits (copy, print and
    /// print-send) of every track; an empty collection changes nothing.
    /// </summary>
    public static void updateTrackListFunctionLimitForV5Monochrom(CTrackInfoCollection targetList)
    {
      foreach (CTrackInfo target in (CollectionBase) targetList)
        CVersionConvertUtility.updateTrackFunctionLimitForV5Monochrom(target);
    }

    /// <summary>
    /// Only the fields ending in 2 are converted; each goes through
    /// ConvertFunctionLimitForMonochrom.
    /// </summary>
    public static void updateTrackFunctionLimitForV5Monochrom(CTrackInfo target)
    {
      target.TrackSetting.FunctionLimit.EnableCopy2 = CVersionConvertUtility.ConvertFunctionLimitForMonochrom(target.TrackSetting.FunctionLimit.EnableCopy2);
      target.TrackSetting.FunctionLimit.EnablePrint2 = CVersionConvertUtility.ConvertFunctionLimitForMonochrom(target.TrackSetting.FunctionLimit.EnablePrint2);
      target.TrackSetting.FunctionLimit.EnablePrintSend2 = CVersionConvertUtility.ConvertFunctionLimitForMonochrom(target.TrackSetting.FunctionLimit.EnablePrintSend2);
    }

    /// <summary>
    /// Applies the same monochrome conversion to the AuthUserSetting of every user in the list.
    /// </summary>
    public static void updateUserListFunctionLimitForV5Monochrom(CUserInfoCollection targetList)
    {
      foreach (CUserInfo target in (CollectionBase) targetList)
        CVersionConvertUtility.updateUserFunctionLimitForV5Monochrom(target.AuthUserSetting);
    }

    /// <summary>
    /// Converts a user setting's copy, print and print-send limits;
    /// updateAuthsettingFunctionLimitForV5Monochrom also uses it for the public user.
    /// </summary>
    public static void updateUserFunctionLimitForV5Monochrom(CAuthUserSetting target)
    {
      target.FunctionLimit.EnableCopy2 = CVersionConvertUtility.ConvertFunctionLimitForMonochrom(target.FunctionLimit.EnableCopy2);
      target.FunctionLimit.EnablePrint2 = CVersionConvertUtility.ConvertFunctionLimitForMonochrom(target.FunctionLimit.EnablePrint2);
      target.FunctionLimit.EnablePrintSend2 = CVersionConvertUtility.ConvertFunctionLimitForMonochrom(target.FunctionLimit.EnablePrintSend2);
    }

    /// <summary>
    /// Server limits and the no-auth print setting are not rewritten as strings: each one equal to
    /// exactly "BlackOnly" has its boolean accessor set to true, and other values are left alone.
    /// </summary>
    public static void updateAuthsettingFunctionLimitForV5Monochrom(CAuthSetting target)
    {
      if (target.AuthMode.ServerSetting.FunctionLimit.EnableCopy == "BlackOnly")
        target.AuthMode.ServerSetting.FunctionLimit.IsEnableCopy = true;
      if (target.AuthMode.ServerSetting.FunctionLimit.EnablePrint == "BlackOnly")
        target.AuthMode.ServerSetting.FunctionLimit.IsEnablePrint = true;
      if (target.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend == "BlackOnly")
        target.AuthMode.ServerSetting.FunctionLimit.IsEnablePrintSend = true;
      if (target.CommonMode.NoAuthPrintOn == "BlackOnly")
        target.CommonMode.IsNoAuthPrintOn = true;
      // The public-user limits go through the same string mapping as ordinary users.
      CVersionConvertUtility.updateUserFunctionLimitForV5Monochrom(target.PublicUserSetting);
    }

    /// <summary>
    /// Maps a limit string to the monochrome form: null gives "", "All" and "Off" are kept,
    /// "BlackOnly" gives "All", and any other value gives "Off". Matching is case-sensitive, so
    /// "On" or "all" both give "Off".
    /// </summary>
    private static string ConvertFunctionLimitForMonochrom(string source)
    {
      if (source == null)
        return "";
      switch (source)
      {
        case "All":
        case "Off":
          return source;
        case "BlackOnly":
          return "All";
        default:
          return "Off";
      }
    }

    /// <summary>
    /// Does nothing when BulkFunctionConvertTrueIsColor is set; otherwise converts every track's
    /// limits back to the colour form.
    /// </summary>
    public static void updateTrackInfoListFunctionLimitForV5ColorFromMonochrome(
      CTrackInfoCollection targetList,
      CAppOption oAppOption)
    {
      // The option is checked only in the list and auth-setting entry points; the single-item
      // methods always convert.
      if (oAppOption.BulkFunctionConvertTrueIsColor)
        return;
      foreach (CTrackInfo target in (CollectionBase) targetList)
        CVersionConvertUtility.updateTrackInfoFunctionLimitForV5ColorFromMonochrome(target);
    }

    /// <summary>
    /// Converts a track's three second-form limits with convertFunctionLimitForV5MonoToColor,
    /// whatever the option says.
    /// </summary>
    public static void updateTrackInfoFunctionLimitForV5ColorFromMonochrome(
      CTrackInfo target)
    {
      target.TrackSetting.FunctionLimit.EnableCopy2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.TrackSetting.FunctionLimit.EnableCopy2);
      target.TrackSetting.FunctionLimit.EnablePrint2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.TrackSetting.FunctionLimit.EnablePrint2);
      target.TrackSetting.FunctionLimit.EnablePrintSend2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.TrackSetting.FunctionLimit.EnablePrintSend2);
    }

    /// <summary>
    /// The user-list counterpart of updateTrackInfoListFunctionLimitForV5ColorFromMonochrome, with
    /// the same early return on BulkFunctionConvertTrueIsColor.
    /// </summary>
    public static void updateUsetListFunctionLimitForV5ColorFromMonochrome(
      CUserInfoCollection targetList,
      CAppOption oAppOption)
    {
      if (oAppOption.BulkFunctionConvertTrueIsColor)
        return;
      foreach (CUserInfo target in (CollectionBase) targetList)
        CVersionConvertUtility.updateAuthUserSettingFunctionLimitForV5ColorFromMonochrome(target.AuthUserSetting);
    }

    /// <summary>
    /// Converts a user setting's three second-form limits to the colour form without checking any
    /// option.
    /// </summary>
    public static void updateAuthUserSettingFunctionLimitForV5ColorFromMonochrome(
      CAuthUserSetting target)
    {
      target.FunctionLimit.EnableCopy2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.FunctionLimit.EnableCopy2);
      target.FunctionLimit.EnablePrint2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.FunctionLimit.EnablePrint2);
      target.FunctionLimit.EnablePrintSend2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.FunctionLimit.EnablePrintSend2);
    }

    /// <summary>
    /// Unlike the monochrome variant, this rewrites the server limits and NoAuthPrintOn as strings
    /// directly, then converts the public user's second-form limits too.
    /// </summary>
    public static void updateAuthSettingFunctionLimitForV5ColorFromMonochrome(
      CAuthSetting target,
      CAppOption oAppOption)
    {
      // With BulkFunctionConvertTrueIsColor set, no field of target is changed.
      if (oAppOption.BulkFunctionConvertTrueIsColor)
        return;
      target.AuthMode.ServerSetting.FunctionLimit.EnableCopy = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.AuthMode.ServerSetting.FunctionLimit.EnableCopy);
      target.AuthMode.ServerSetting.FunctionLimit.EnablePrint = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.AuthMode.ServerSetting.FunctionLimit.EnablePrint);
      target.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend);
      target.CommonMode.NoAuthPrintOn = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.CommonMode.NoAuthPrintOn);
      target.PublicUserSetting.FunctionLimit.EnableCopy2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.PublicUserSetting.FunctionLimit.EnableCopy2);
      target.PublicUserSetting.FunctionLimit.EnablePrint2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.PublicUserSetting.FunctionLimit.EnablePrint2);
      target.PublicUserSetting.FunctionLimit.EnablePrintSend2 = CVersionConvertUtility.convertFunctionLimitForV5MonoToColor(target.PublicUserSetting.FunctionLimit.EnablePrintSend2);
    }

    private static string convertFunctionLimitForV5MonoToColor(string source)
    {
      // Maps "All", "On" or any casing of "true" to "BlackOnly" and returns every other value
      // unchanged; null becomes an empty string, as in ConvertFunctionLimitForMonochrom.
      if (source == null)
        return "";
      // "All" and "On" must match exactly, while "true" matches in any casing; for example "On"
      // gives "BlackOnly", "on" is returned unchanged, and "TRUE" gives "BlackOnly".
      return "All".Equals(source) || "TRUE".Equals(source.ToUpper()) || "On".Equals(source) ? "BlackOnly" : source;
    }

    /// <summary>
    /// Returns true when strOid fully matches a pattern in either table; an exception from
    /// Regex.IsMatch, such as the one a null strOid causes, is discarded and gives false.
    /// </summary>
    public static bool IsCitrineS(string strOid)
    {
      bool isCitrineS = false;
      try
      {
        // The table is scanned from its last entry to its first, and the first match ends the
        // scan; with one entry per table the order has no effect.
        for (int index = CVersionConvertUtility.mySysOidTblIsCitrineS.Length - 1; index >= 0; --index)
        {
          // The entries are used as regular expressions: each dot matches any single character,
          // and the trailing ".*" accepts any suffix, including none.
          if (Regex.IsMatch(strOid, "^" + CVersionConvertUtility.mySysOidTblIsCitrineS[index] + "$"))
            isCitrineS = true;
          if (isCitrineS)
            break;
        }
        // The generic table is tried only when the first table found no match; a match in either
        // table gives the same true result.
        if (!isCitrineS)
        {
          for (int index = CVersionConvertUtility.mySysOidTblIsCitrineSGeneric.Length - 1; index >= 0; --index)
          {
            if (Regex.IsMatch(strOid, "^" + CVersionConvertUtility.mySysOidTblIsCitrineSGeneric[index] + "$"))
              isCitrineS = true;
            if (isCitrineS)
              break;
          }
        }
      }
      catch (Exception ex)
      {
      }
      // The result stays false unless a pattern matched before any exception occurred.
      return isCitrineS;
    }
  }
}
