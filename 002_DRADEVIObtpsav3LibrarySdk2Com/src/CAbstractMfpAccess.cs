using System;
using System.Collections;
using System.ComponentModel;
using System.Security.Cryptography.X509Certificates;
using DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption;
using DRADEVIO.bt.psa.v3.DataObjectV30B;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.OpenAPISDK.BaseLayer.AppRequest;
using DRADEVIO.OpenAPISDK.BaseLayer.DataModels;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// Mfp接続抽象クラス
    /// </summary>
    public abstract partial class CAbstractMfpAccess
    {
        #region イベント

        /// <summary>
        /// With no subscribers the delegate is null, so it must be null-checked before raising.
        /// Handlers run on the thread that raises the event. If that is the background worker
        /// thread, handlers that touch Windows Forms controls must marshal to the UI thread.
        /// </summary>
        public event OnProgressEventEventHandler OnProgressEvent;

        #endregion

        #region フィールド

        #region 認証/接続用情報
        /// <summary>通知を受け取るポート番号. </summary>
        protected int m_CurrentCallbackPort;
        /// <summary>機器情報. </summary>
        protected CDevice m_Device;
        /// <summary>機器名称. </summary>
        protected string m_RegisteredMfpName;
        /// <summary>SDK通信. </summary>
        [CLSCompliant(false)]
        protected AppRequest m_Req;
        /// <summary>Host名. </summary>
        protected string m_HostAddress;
        /// <summary>SSL通信. </summary>
        protected bool m_Ssl;
        /// <summary>取得したXMLレスポンス. </summary>
        protected string m_Response;
        /// <summary>認証Key. </summary>
        protected string m_AuthKey;
        /// <summary>ビジネスロジックに応じたアプリの振る舞い. </summary>
        protected CDevice.VLANCase m_TypeOfOperation;
        /// <summary>ロック状態でなかった場合のロック要求用のロックKey. </summary>
        protected string m_LockKey;

        /// <summary>MACアドレス. </summary>
        protected string m_MacAddress;
        /// <summary>OAPバージョン. </summary>
        [CLSCompliant(false)]
        protected ExVersion m_OapVersion;
        /// <summary>メッセージの名前空間. </summary>
        protected string m_MessageNamespace;

        #endregion

        #region SDK処理結果用注視情報
        /// <summary>APIの実行結果（true:成功、false:失敗） </summary>
        protected bool m_Result;
        /// <summary>失敗した場合の理由. </summary>
        protected string m_ErrorDetail;
        /// <summary>最後に実行したAPIの名前. </summary>
        protected string m_LastErrorApi;
        /// <summary>CFault型のエラー情報. </summary>
        protected CFault m_Fault;
        #endregion

        #region ログ出力用情報
        /// <summary>ログ保存フォルダ. </summary>
        protected string m_LogFolder;
        /// <summary>ログファイル名. </summary>
        protected string m_LogFileName;
        /// <summary>ログ出力インスタンス. </summary>
        protected ILogger myLogger;
        /// <summary>ログ出力用メッセージ（正常終了時） </summary>
        protected string m_SuccessMessage;
        /// <summary>ログ出力用メッセージ（エラー終了時） </summary>
        protected string m_FailureMessage;
        /// <summary>ResourceReaderから読み込み用のファイルID. </summary>
        protected int m_FileID;
        /// <summary>ResourceReaderから最後に読み込みを行った時にセットされるファイルID. </summary>
        public const int FILEID_LAST = 9999;
        #endregion
        /// <summary>PM-STATION宛先、認証情報. </summary>
        protected string m_MyAddress;
        /// <summary>実行アプリ名称. </summary>
        protected string m_ProductName;
        /// <summary>コンフィグのファイル名. </summary>
        protected byte[] m_ConfigFileName;
        /// <summary>SDKで使用する証明書. </summary>
        protected X509Certificate m_Certificate;
        /// <summary>アプリオプション情報（拡張オプションなど）. </summary>
        protected CAppOption m_AppOption;
        /// <summary>PKI機器を含むかどうか. </summary>
        protected bool m_IncludePKIDevice;

        #endregion

        #region メソッド
        /// <summary>
        /// 乱数生成用インスタンス
        /// </summary>
        protected Random m_rnd;

        /// <summary>
        /// 終了時に監査ログ満杯間近かどうかを使用して終了
        /// </summary>
        protected bool m_AbortWithAuditLogNearFull;

        /// <summary>
        /// バーのプログレス表示
        /// </summary>
        protected double m_ProgressValue;

        /// <summary>
        /// 警告を表示するかどうか
        /// </summary>
        protected bool m_DispWarning;
        /// <summary>
        /// Instance flag that starts false on every new object. Unlike the static VLAN flags, it
        /// does not leak from one instance to the next.
        /// </summary>
        protected bool m_ResultVLAN = false;

        /// <summary>
        /// VLAN対象ファイル Basic Directory (Root Directory)
        /// </summary>



        /// <summary>
        /// Collection of NDS over TCP/IP Values.
        /// </summary>
        protected Hashtable m_EnableNdsoverTcp = null;






        /// <summary>
        /// Collection of 8+ Digits check
        /// </summary>
        protected Hashtable m_EnableEightDigits = null;


        /// <summary>
        /// １０桁機種
        /// </summary>
        private static string[] TenDigitSysOIDTable =
        {
            "1.3.6.1.4.1.18334.1.1.1.71", // S-Brightlink - Camellia
            "1.3.6.1.4.1.18334.1.1.1.72", // S-BrightLink Allium
            "1.3.6.1.4.1.18334.1.1.1.91", // W-Jasmine
            "1.3.6.1.4.1.18334.1.1.1.94", // S-BrightLink Garland
            "1.3.6.1.4.1.18334.1.1.1.95", // W-Garland
            "1.3.6.1.4.1.18334.1.1.1.97", // S-Garland #25
            "1.3.6.1.4.1.18334.1.1.1.100", // W-Pansy
            "1.3.6.1.4.1.18334.1.1.1.101", // W-Edelweis
            "1.3.6.1.4.1.18334.1.1.1.104", // SW-Hyacinth
            "1.3.6.1.4.1.18334.1.1.1.118", // SW-Daisy
            "1.3.6.1.4.1.18334.1.1.1.122", // SW-Pansy
            "1.3.6.1.4.1.18334.1.1.1.129", // S-Pansy Pro                        
            "1.3.6.1.4.1.18334.1.1.1.147", // S-BrightLink Pansy #21
            "1.3.6.1.4.1.18334.1.1.1.148", // W-BrightLink Garland #23
            "1.3.6.1.4.1.18334.1.1.1.149", // W-BrightLink Pansy #23
            "1.3.6.1.4.1.18334.1.1.1.150", // W-BrightLink Edelweiss #23
            "1.3.6.1.4.1.18334.1.1.1.151", // V-BrightLink Garland(L) #24
            "1.3.6.1.4.1.18334.1.1.1.152", // V-BrightLink Garland(V) #24
            "1.3.6.1.4.1.18334.1.1.1.153", // V-BrightLink Garland(VK) #24
            "1.3.6.1.4.1.18334.1.1.1.155", // V=BrightLink Pansy(V/VRK) #24
            "1.3.6.1.4.1.18334.1.1.1.159", // S-Leonio                
            "1.3.6.1.4.1.18334.1.1.1.163", // S-ZEUS
            "1.3.6.1.4.1.18334.1.1.1.166", // S-Narcissus/S-Ginkgo
            "1.3.6.1.4.1.18334.1.1.1.168", // S-Pansy Pro-BK
            "1.3.6.1.4.1.18334.1.1.1.173", // S-ZEUS-SS
            "1.3.6.1.4.1.18334.1.1.1.179", // S-Falcon-L
            "1.3.6.1.4.1.18334.1.1.1.180", // S-Cosmos
            "1.3.6.1.4.1.18334.1.1.1.181", // SS-Cosmos
            "1.3.6.1.4.1.18334.1.1.1.186", // V-BrightLink Garland(VK) #26 #27
            "1.3.6.1.4.1.18334.1.1.1.187", // V-BrightLink Garland(L) #26 #27
            "1.3.6.1.4.1.18334.1.1.1.188", // V-BrightLink Garland(V) #26 #27
            "1.3.6.1.4.1.18334.1.1.1.189", // V-BrightLink Pansy(V) #26 #27
            "1.3.6.1.4.1.18334.1.1.1.194", // SS-ZEUS
            "1.3.6.1.4.1.18334.1.1.1.200", // HM-Pansy
            "1.3.6.1.4.1.18334.1.1.1.201", // VM-BrightLink Garland(VK) #28
            "1.3.6.1.4.1.18334.1.1.1.202", // VM-BrightLink Garland(L) #28
            "1.3.6.1.4.1.18334.1.1.1.203", // VM-BrightLink Garland(V) #28
            "1.3.6.1.4.1.18334.1.1.1.204", // VM-BrightLink Pansy(V) #28
            "1.3.6.1.4.1.18334.1.1.1.209", // HMK-Pansy
            "1.3.6.1.4.1.18334.1.1.1.215", // B-PANSY series
            "1.3.6.1.4.1.18334.1.1.1.221",  // B-BrightLink Garland #30
            "1.3.6.1.4.1.18334.1.1.1.222",  // B-BrightLink Pansy #30
            "1.3.6.1.4.1.18334.1.1.1.223",  // VB-BrightLink Garland(VK) #30
            "1.3.6.1.4.1.18334.1.1.1.224",  // VB-BrightLink Garland(L) #30
            "1.3.6.1.4.1.18334.1.1.1.225",  // VB-BrightLink Garland(V) #30
            "1.3.6.1.4.1.18334.1.1.1.226",  // VB-BrightLink Pansy(V) #30
            "1.3.6.1.4.1.18334.1.1.1.227",  // VB-BrightLink Pansy(V)_MC #30
            "1.3.6.1.4.1.18334.1.1.1.228",  // VB-BrightLink Pansy(V)_LC #30
            "1.3.6.1.4.1.18334.1.1.1.229",  // HB-PANSY series #30
            "1.3.6.1.4.1.18334.1.1.1.233",  // HB-PANSY_EX #30
            "1.3.6.1.4.1.18334.1.1.1.234",  // HB-PANSY_EXZ #30
            "1.3.6.1.4.1.18334.1.1.1.235",  // - #30
            "1.3.6.1.4.1.18334.1.1.1.236",  // - #30
            "1.3.6.1.4.1.18334.1.1.1.240",  // B-Pansy #31
            "1.3.6.1.4.1.18334.1.1.1.241",  // B-BrightLink Garland #31
            "1.3.6.1.4.1.18334.1.1.1.242",  // B-BrightLink Pansy #31
            "1.3.6.1.4.1.18334.1.1.1.243",  // VB-BrightLink Garland(L) #31
            "1.3.6.1.4.1.18334.1.1.1.244",  // VB-BrightLink Garland(VK) #31
            "1.3.6.1.4.1.18334.1.1.1.245",  // VB-BrightLink Garland(V) #31
            "1.3.6.1.4.1.18334.1.1.1.247",  // VB-BrightLink Pansy(V) #31
            "1.3.6.1.4.1.18334.1.1.1.246"   // VB-BrightLink Pansy(V)_Miracle #31
        };
        #endregion

        #region プロパティ
        /// <summary>
        /// SysOIDのプロパティ
        /// </summary>
        public string SysOID
        {
            // Returns the value exactly as it was last set. It is null until something assigns it.
            get
            {
                // No trimming or case handling is applied. A caller that compares this against the
                // dotted SysOID tables above only matches when the strings are identical, and a
                // leading dot or trailing space breaks the match.
                return this.m_SysOID;
            }
            // Any value is accepted, including null or an empty string. The getter and any table
            // lookups will see exactly that value.
            set
            {
                // This overwrites the backing field that the protected members share, so derived
                // classes reading m_SysOID directly see the same value.
                this.m_SysOID = value;
            }
        }
        #endregion


        #region スレッド

        /// <summary>
        /// These private constants are compiled into this assembly only, so changing them needs no
        /// rebuild of other assemblies. The Helios-L pair is kept apart from the general HDD and
        /// non-HDD pair so that each model group can be given its own value.
        /// </summary>
        private const int CERT_IN_HDD = 100;
        /// <summary>
        /// The non-HDD value for the general case, paired with CERT_IN_HDD above.
        /// </summary>
        private const int CERT_IN_NONHDD = 1;
        /// <summary>
        /// The HDD value for the Helios-L case, paired with CERT_IN_NONHDD_HELIOSL below.
        /// </summary>
        private const int CERT_IN_HDD_HELIOSL = 300;
        /// <summary>
        /// The non-HDD value for the Helios-L case.
        /// </summary>
        private const int CERT_IN_NONHDD_HELIOSL = 120;
        /// <summary>
        /// Like the constants above, this is fixed at compile time and cannot be changed per device
        /// or per run.
        /// </summary>
        private const int PACKAGEDATA_COUNT = 10;
        /// <summary>
        /// wewnętrzny worker łączący.
        /// </summary>
        protected BackgroundWorker m_BackGroundWorkder;
        #endregion

        #region 抽象メソッド

        /// <summary>
        /// 派生クラスでSDKの動作を実装するメソッド。
        /// </summary>
        public abstract void Execute();
        #endregion

        #region VLAN変数



        #endregion
        #region Private変数
        /// <summary>
        /// Per-instance model flag that starts false. Only this class and derived classes can set
        /// it, and it is not reset by anything here, so it keeps whatever was last assigned for the
        /// life of the instance.
        /// </summary>
        protected bool m_IsCitrineS = false;
        /// <summary>
        /// Per-instance flag that starts false, in the same way as m_IsCitrineS. Because the two
        /// are separate fields, both can be true at the same time unless derived code keeps them
        /// exclusive.
        /// </summary>
        protected bool m_IsCitrineSAIO = false;
        /// <summary>
        /// Per-instance flag that starts false. It is separate from the static SysOID tables, so it
        /// has to be set on each instance.
        /// </summary>
        protected bool m_IsZeus5 = false;
        /// <summary>
        /// Starts false, so CanEightDigits reports false until a derived class or this class
        /// assigns it. Compare tblEnableEightDigits, which holds the version strings "v3.40",
        /// "v4.00" and "v4.01".
        /// </summary>
        protected bool m_CanEightDigits = false;
        /// <summary>
        /// This property is read-only for outside callers. The value can only change through the
        /// protected field, so external code cannot switch the eight-digit behaviour on or off.
        /// </summary>
        public bool CanEightDigits
        {
            // Returns the stored flag as it stands and computes nothing. If it is read before the
            // flag has been assigned, the result is false.
            get { return m_CanEightDigits; }
        }
        #endregion

        #region Super NeL
        #endregion
    }
}
