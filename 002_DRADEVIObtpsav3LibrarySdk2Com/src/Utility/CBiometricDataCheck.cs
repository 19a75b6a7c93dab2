/*
 * Wraps a fingerprint matching library chosen by reader type. The install directory is read from
 * HKLM registry values, and the reader counts as installed if the plugin executable exists there.
 * Only then is the matching DLL under the application's plugins folder loaded by reflection.
 * Callers construct the wrapper with a type and call LoadLibrary; only after a successful load
 * should they use AddStoredTemplate and Verify, which forward to the loaded instance. Dispose
 * releases that instance.
 */
using System;
using System.IO;
using System.Windows.Forms;
using DRADEVIO.bt.Library.UserAuth.BiometricLibrary;
using Microsoft.Win32;


using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using System.Reflection;


namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility
{
    /// <summary>
    /// DRADEVIO.bt.Library.UserAuth.BiometricLibrary 名前空間のラッパクラスです。
    /// </summary>
    public class CBiometricDataCheck:IDisposable
    {
        /// <summary>
        /// 指紋認証種類列挙型です。
        /// </summary>
        public enum BioTypeEnum
        {
            /// <summary>
            /// AU-101指紋認証
            /// </summary>
            Type_Au101,
            /// <summary>
            /// AU-102指紋認証
            /// </summary>
            Type_Au102,
            /// <summary>
            /// その他
            /// </summary>
            Type_Other
        }

        #region プライベート変数
        
        /// <summary>
        /// IBiometricMatching の指紋認証クラスインスタンス
        /// </summary>
        IBiometricMatching myBiometricLib = null;
        /// <summary>
        /// 指紋認証種類
        /// </summary>
        BioTypeEnum myBioType;

        //デバイス指紋認証プラグイン名
        private const string PATH_AU101_PLUGIN = @"BiometricPlugin.exe";
        /// <summary>
        /// Executable names looked for in the install directory taken from the registry, to decide
        /// whether a reader is installed.
        /// </summary>
        private const string PATH_AU102_PLUGIN = @"BiometricPlugin102.exe";
        //管理ツール指紋認証プラグイン名
        private const string PATH_AU101LIB = @"plugins\PSDA\runtime\BiometricLibrary.dll";
        /// <summary>
        /// These paths are relative to Application.StartupPath, not to the registry directory.
        /// </summary>
        private const string PATH_AU102LIB = @"plugins\PSDA\runtime\BiometricLibrary102.dll";
        //指紋認証プラグインレジストリパス
        private const string PATH_REG_KEY = @"SOFTWARE\DRADEVIO\PSDAV2";
        /// <summary>
        /// Value names under PATH_REG_KEY in HKEY_LOCAL_MACHINE that hold each reader's install
        /// directory.
        /// </summary>
        private const string AU101_KEY_NAME = "AU101Path";
        private const string AU102_KEY_NAME = "AU102Path";

        #endregion プライベート変数

        /// <summary>
        /// コンストラクタです。
        /// </summary>
        /// <param name="_BioType">指紋認証種類</param>
        public CBiometricDataCheck(BioTypeEnum _BioType)
        {
            myBioType = _BioType;
        }

        #region  publicメソッド

        /// <summary>
        /// プラグインがインストールされているかチェックします。
        /// </summary>
        /// <returns>インストールされている場合は True,インストールされていない場合は False</returns>
        public bool IsInstalled()
        {
 	           return IsInstalled(myBioType);
        }

        private bool IsInstalled(BioTypeEnum _bioType)
        {
            // The check is only for a file existing at the composed path; no version or content is
            // inspected.
            FileInfo myBioPlugin = new FileInfo(getPluginPath(_bioType));
            return myBioPlugin.Exists;
        }

        /// <summary>
        /// ライブラリをロードします。
        /// </summary>
        public bool LoadLibrary()
        {
            Assembly asm = null;
            try
            {
                // getDLLPath returns an empty string when the plugin is not installed or the type
                // is Type_Other. LoadFrom then throws, and the catch below turns that into false.
                asm = Assembly.LoadFrom(getDLLPath());
                foreach (Type t in asm.GetTypes())
                {
                    // Every type is scanned. A public concrete class whose name ends in
                    // CBiometricMatching is instantiated, and if several match, the last one found
                    // is kept.
                    if (t.IsClass && t.IsPublic && !t.IsAbstract && !(t.BaseType == null))
                    {
                        if (t.Name.EndsWith("CBiometricMatching"))
                        {
                            // The cast requires the class to implement IBiometricMatching;
                            // otherwise an InvalidCastException is caught below and the method
                            // returns false.
                            myBiometricLib = (IBiometricMatching)asm.CreateInstance(t.FullName);
                        }
                    }
                }
                return true;
            }
            catch (Exception)
            {
                // Any failure, whether in loading, type enumeration or instantiation, is reported
                // only as false; the exception itself is discarded.
                return false;
            }
            finally
            {
                asm = null;
            }
        }
        
        /// <summary>
        /// プラグインパスを返します。
        /// </summary>
        /// <param name="_BioType">指紋認証種類</param>
        /// <returns>プラグインパス</returns>
        private string getPluginPath(BioTypeEnum _BioType)
        {
            string myPath = "";
            string myBioSetupPath = "";

            // Type_Other and an empty or missing registry value both leave the path empty.
            if (_BioType == BioTypeEnum.Type_Au102)
            {
                myBioSetupPath = getBioRegistry(BioTypeEnum.Type_Au102);
                if (myBioSetupPath != null && myBioSetupPath.Length > 0)
                {
                    // For example, an AU102Path of C:\Bio yields C:\Bio\BiometricPlugin102.exe.
                    myPath = Path.Combine(myBioSetupPath, PATH_AU102_PLUGIN);
                }
            }
            else if (_BioType == BioTypeEnum.Type_Au101)
            {
                myBioSetupPath = getBioRegistry(BioTypeEnum.Type_Au101);
                if (myBioSetupPath != null && myBioSetupPath.Length > 0)
                {
                    myPath = Path.Combine(myBioSetupPath, PATH_AU101_PLUGIN);
                }
            }
            else
            {
                myPath = "";
            }

            return myPath;
        }

        /// <summary>
        /// DLLパスを返します。
        /// </summary>
        private string getDLLPath()
        {
            // Installation is checked against the plugin executable, but the returned DLL path
            // lies under the application folder, so both files must exist for LoadLibrary to
            // succeed.
            if (myBioType == BioTypeEnum.Type_Au101)
            {
                if (IsInstalled(BioTypeEnum.Type_Au101))
                {
                    return Path.Combine(Application.StartupPath, PATH_AU101LIB);
                }
                else
                {
                    return "";
                }
            }
            else if (myBioType == BioTypeEnum.Type_Au102)
            {
                if (IsInstalled(BioTypeEnum.Type_Au102))
                {
                    return Path.Combine(Application.StartupPath, PATH_AU102LIB);
                }
                else
                {
                    return "";
                }
            }
            return "";
        }

        #endregion publicメソッド

        #region プロパティ
        /// <summary>
        /// 指紋認証種類
        /// </summary>
        public BioTypeEnum Biotype
        {
            get { return myBioType; }
        }

        #endregion プロパティ

        #region AU-102での追加メソッド
        /// <summary>
        /// 認証サーバからの認証テンプレートが正当であるかを検査します
        /// </summary>
        /// <param name="storedTemplate">検査する認証テンプレート</param>
        /// <returns>検査結果。認証テンプレートが正当であれば true を、それ以外は false を返しま
        ///          す</returns>
        public bool AddStoredTemplate(string storedTemplate)
        {
            // Calls the instance created by LoadLibrary, so LoadLibrary must have succeeded first.
            return myBiometricLib.AddStoredTemplate(storedTemplate);
        }

        /// <summary>
        /// 指紋認証ボタン押下された指のデータによって、合致の有無を返します。
        /// </summary>
        /// <param name="matchingTemplate">指を置いて取込んだマッチング用テンプレート</param>
        /// <returns>合致結果(成立してtrue、失敗false)</returns>
        public bool Verify(string matchingTemplate)
        {
            // Null, empty or whitespace-only templates are rejected here without calling the
            // library.
            if (matchingTemplate == null || "".Equals(matchingTemplate.Trim()))
            {
                return false;
            }
            return myBiometricLib.Verify(matchingTemplate);
        }
        #endregion AU-102での追加メソッド


        /// <summary>
        /// 指紋認証プラグインのインストールパスをレジストリから取得します
        /// </summary>
        /// <param name="_BioType">指紋認証種類</param>
        /// <returns>指紋認証プラグインのインストールパス</returns>
        private string getBioRegistry(BioTypeEnum _BioType)
        {
            // The key is opened read-only. A missing key gives null and an empty result, which
            // getPluginPath treats as not installed.
            RegistryKey RegKey = Registry.LocalMachine.OpenSubKey(PATH_REG_KEY, false);
            if (RegKey == null)
            {
                return "";
            }
            string _resultValue = "";
            if (_BioType == BioTypeEnum.Type_Au102)
            {
                // Convert.ToString turns a missing value (null) into an empty string, so the
                // caller never receives null from here.
                _resultValue = System.Convert.ToString(RegKey.GetValue(AU102_KEY_NAME));
            }
            else if (_BioType == BioTypeEnum.Type_Au101)
            {
                _resultValue = System.Convert.ToString(RegKey.GetValue(AU101_KEY_NAME));
            }
            // Closing releases the registry handle opened above.
            RegKey.Close();
            return _resultValue;

        }

        #region IDisposable メンバ

        public void Dispose()
        {
            // There is nothing to release when LoadLibrary never created an instance.
            if (this.myBiometricLib != null)
            {
                ((IDisposable)this.myBiometricLib).Dispose();
            }
        }

        #endregion
    }
}
