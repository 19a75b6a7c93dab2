/*
 * Base for device operations run on a BackgroundWorker. The constructor stores several values into
 * inherited fields: the worker, the log folder, localized success and failure log messages, the
 * local IP address and a seeded random generator. Subclasses override Execute to do the work, call
 * RaiseProgressEvent to report a percentage with the current device attached, and finish with
 * RaiseCompletedEvent. The type of result object that RaiseCompletedEvent sends depends on the
 * ExecType chosen at construction. Both events use the worker as sender, so handlers written for
 * BackgroundWorker events can be attached directly.
 */
using System;
using System.Net;
using System.ComponentModel;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.NetworkUtil;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.BulkCertificate;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
    /// <summary>
    /// バックグラウンド一括配信ツール用の抽象クラスです。
    /// </summary>
    public class CAbstractMfpAccessBG:CAbstractMfpAccess
    {
        /// <summary>
        /// 処理実行方式の列挙型です。
        /// </summary>
        public enum ExecType
        {
            /// <summary>
            /// Only TypeDate is singled out in RaiseCompletedEvent; TypeCert and TypeConfig both
            /// produce a certificate setting result.
            /// </summary>
            TypeDate,
            TypeCert,
            TypeConfig,
        }

        #region  private
        
        //スレッド処理種類
        ExecType myExecType;

        #endregion

        #region event

        /// <summary>
        /// 進捗状況が変わったときに通知するイベントです。
        /// </summary>
        public event ProgressChangedEventHandler OnProgressChanged;

        /// <summary>
        /// バックグラウンド処理が完了したときに通知するイベントです。
        /// </summary>
        public event RunWorkerCompletedEventHandler OnRunWorkerCompleted;

        #endregion

        /// <summary>
        /// バックグラウンド一括配信ツール用の抽象クラスのコンストラクタです。
        /// </summary>
        /// <param name="background">バックグラウンドワーカーインスタンス</param>
        /// <param name="_LogFolder">ログフォルダ名</param>
        /// <param name="eType">処理実行方式</param>
        public CAbstractMfpAccessBG(BackgroundWorker background, string _LogFolder, ExecType eType = ExecType.TypeDate)
            : base(_LogFolder)
        {
            m_BackGroundWorkder = background;
            m_LogFolder = _LogFolder;

            m_SuccessMessage = CResourceUtility.GetResourceMessage("Log.Success");
            m_FailureMessage = CResourceUtility.GetResourceMessage("Log.failure");

            // Runs the gateway and subnet lookup on this instance before its IPAddress is read
            // into m_MyAddress.
            CTcpUtil myTcpUtil = new CTcpUtil();
            myTcpUtil.GetLocalGatewayAndSubnet();
            m_MyAddress = myTcpUtil.IPAddress;
            myExecType = eType;
            // Ticks modulo int.MaxValue lies between 0 and int.MaxValue - 1, so the conversion to
            // int cannot overflow, and the seed varies with the time of construction.
            m_rnd = new Random(System.Convert.ToInt32(DateTime.Now.Ticks % int.MaxValue));
        }

        /// <summary>
        /// 実際の処理を実行するメソッドです。
        /// </summary>
        override public void Execute()
        {
        }

        #region event handler

        /// <summary>
        /// 進捗状況が変わったときに通知するイベントハンドラです
        /// </summary>
        /// <param name="progressValue">進捗状況</param>
        public void RaiseProgressEvent(double progressValue)
        {

            // Values above 100 are capped so the reported percentage never exceeds 100; values
            // below zero pass through unchanged.
            if (progressValue > 100)
            {
                progressValue = 100;
            }
            // Convert.ToInt32 rounds to the nearest integer with ties to even, so 42.5 reports 42
            // and 43.5 reports 44. The current device goes along as UserState.
            ProgressChangedEventArgs myArgs = new ProgressChangedEventArgs(System.Convert.ToInt32(progressValue), m_Device);
            
            if (OnProgressChanged != null)
            {
                OnProgressChanged(m_BackGroundWorkder, myArgs);
            }
        }

        /// <summary>
        /// バックグラウンド処理が完了したときに通知するイベントハンドラです
        /// </summary>
        /// <param name="isSuccess">成功／失敗</param>
        /// <param name="status">終了ステータス</param>
        /// <param name="e">例外</param>
        /// <param name="userCancel">ユーザキャンセルフラグ</param>
        public void RaiseCompletedEvent(bool isSuccess, string status,Exception e,bool userCancel)
        {
            // The result type follows the execution type fixed in the constructor. Both result
            // types carry the device, success flag, status text and log file name, while the
            // exception and cancel flag go into the event args.
            if (myExecType.Equals(ExecType.TypeDate))
            {
                RunWorkerCompletedEventArgs myArgs = new RunWorkerCompletedEventArgs(
                    new CDateResult() {Device = this.m_Device, IsSuccess = isSuccess, ResultStatus = status, LogFile = m_LogFileName },
                    e, userCancel);
                OnRunWorkerCompleted?.Invoke(m_BackGroundWorkder, myArgs);
            }
            else
            {
                RunWorkerCompletedEventArgs myArgs = new RunWorkerCompletedEventArgs(
                    new CCertificateSettingResult() { Device = this.m_Device, IsSuccess = isSuccess, ResultStatus = status, LogFile = m_LogFileName },
                    e, userCancel);
                OnRunWorkerCompleted?.Invoke(m_BackGroundWorkder, myArgs);
            }

        }
        #endregion event handler

    }
}
