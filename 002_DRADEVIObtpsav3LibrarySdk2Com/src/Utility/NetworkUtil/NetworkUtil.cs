/*
 * Queries WMI for network adapter configurations that have a MAC address and picks one IP-enabled
 * adapter to describe the local PC. CNicInfo carries one adapter's index, MAC, first IP, first
 * gateway and first subnet. CTcpUtil collects these in a SortedList keyed by adapter index, copies
 * the entry with the lowest index into its public fields, and returns that adapter's MAC. Callers
 * read DefaultGateway, SubnectMask and IPAddress only after calling GetLocalGatewayAndSubnet; the
 * fields keep their earlier values when no adapter qualifies or the query fails.
 */
using System;
using System.Collections;
using System.Management;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.NetworkUtil
{
    /// <summary>
    /// Plain data holder; the constructor takes the MAC address before the IP address.
    /// </summary>
    public class CNicInfo
    {
        public int Index;
        public string IPAddress;
        public string MacAddress;
        public string DefaultGateway;
        public string SubnetMask;

        public CNicInfo(int index,string MacAddress ,string IPAddress, string DefaultGateway, string SubnetMask)
        {
            this.Index = index;
            this.MacAddress = MacAddress;
            this.IPAddress = IPAddress;
            this.DefaultGateway = DefaultGateway;
            this.SubnetMask = SubnetMask;
        }
    }


    
    /// <summary>
    /// TCPサービスを利用するためのユーティリティクラス.
    /// </summary>
    public class CTcpUtil
    {
        
        /// <summary>
        /// デフォルトゲートウェイ.
        /// </summary>
        public string DefaultGateway;

        /// <summary>
        /// サブネットマスク.
        /// </summary>
        public string SubnectMask;

        /// <summary>
        /// IPアドレス
        /// </summary>
        public string IPAddress;
        
        /// <summary>
        /// ローカルPCからデフォルトゲートウェイとサブネットマスクを取得する
        /// </summary>
        /// <returns>Macアドレス</returns>
        public string GetLocalGatewayAndSubnet()
        {
            // SortedList orders entries by key, so GetByIndex(0) below is the adapter with the
            // smallest Index, not the first one WMI returned.
            SortedList listNic = new SortedList();
            ManagementObjectSearcher searcher = null;
            ManagementObjectCollection objectCollection = null;
            try
            {
                //ManagementObjectSearcher でローカルのネットワークの情報を検索
                searcher =
                    new ManagementObjectSearcher("SELECT * FROM Win32_NetworkAdapterConfiguration WHERE MACAddress is not null");
                // The WQL filter already drops adapters without a MAC; adapters that are not
                // IP-enabled are skipped in the loop.
                objectCollection = searcher.Get();

                //検索結果を格納するオブジェクト
                CNicInfo nic = null;
                //検索結果:ネットワークアダプタのインデックス
                int index = 0;
                //検索結果ネットワークアダプタのMacアドレス
                string macAddress = null;
                //検索結果:ネットワークアダプタのデフォルトゲートウェイ
                string[] defaultGateway = null;
                string strDefaultGateway = "";
                //検索結果:ネットワークアダプタのデフォルトサブネット
                string[] defaultSubnet = null;
                string strDefaultSubnet = "";
                //検索結果:ネットワークアダプタのローカルIPアドレス
                string[] localIPAddress = null;
                //検索結果:ネットワークアダプタのローカルIPアドレス文字列用
                string localIP = "";

                foreach (ManagementObject o in objectCollection)
                {
                    // Gateway and subnet are reset for each adapter as well, so an adapter without
                    // them gets empty strings.
                    strDefaultGateway = "";
                    strDefaultSubnet = "";
                    localIP = "";
                    // Convert.ToInt32 maps a null Index to 0.
                    index = (Int32)Convert.ToInt32(o["Index"]);
                    macAddress = Convert.ToString(o["MacAddress"]);
                    if (Convert.ToBoolean(o["IPEnabled"]) == true)
                    {
                        //デフォルトゲートウェイを取得
                        defaultGateway = (string[])o["DefaultIPGateway"];
                        // WMI returns these properties as string arrays or null, and only the
                        // first entry is kept; an adapter with two addresses contributes only its
                        // first.
                        if (defaultGateway != null && defaultGateway.Length >= 1)
                        {
                            strDefaultGateway = defaultGateway[0];
                        }

                        defaultSubnet = (string[])o["IPSubnet"];
                        if (defaultSubnet != null && defaultSubnet.Length >= 1)
                        {
                            strDefaultSubnet = defaultSubnet[0];
                        }
                        //同期でローカルIPを取得
                        localIPAddress = (string[])o["IPAddress"];
                        // localIP is reset per adapter, so an adapter with no address gets an
                        // empty IP.
                        if (localIPAddress != null && localIPAddress.Length >= 1)
                        {
                            localIP = localIPAddress[0];
                        }

                        if (macAddress != null && !macAddress.Equals(""))
                        {
                            nic = new CNicInfo(index, macAddress, localIP,
                                strDefaultGateway, strDefaultSubnet);
                            // SortedList.Add throws ArgumentException on a duplicate Index, and
                            // the catch below turns that into an empty return.
                            listNic.Add(index, nic);
                        }
                    }
                }
                if (listNic.Count > 0)
                {
                    //設定されてるネットワークアダプタ一つ目のサブネットマスクを採用する
                    CNicInfo tmp = (CNicInfo)listNic.GetByIndex(0);
                    this.DefaultGateway = tmp.DefaultGateway;
                    this.SubnectMask = tmp.SubnetMask;
                    this.IPAddress = tmp.IPAddress;
                    // Returns the MAC of the same entry that supplied the fields above.
                    return ((CNicInfo)listNic.GetByIndex(0)).MacAddress;
                }
                return "";
            }
            catch (Exception)
            {
               //Method:GetDefaultGateway
               //condition:Many error types for search
               //process:Return "".
            }
            finally
            {
                // Each object is disposed only if it was created before any failure, the
                // collection before the searcher.
                if (objectCollection != null)
                {
                    objectCollection.Dispose();
                }
                if (searcher != null)
                {
                    searcher.Dispose();
                }
            }
            // Reached only after an exception, such as a WMI failure or an unexpected property
            // type in the casts; the finally has already disposed the WMI objects.
            return "";
        }
    }//end class

   
}
