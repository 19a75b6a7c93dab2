using System;
using System.IO;
using System.Collections;
using DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.Logger;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com
{
	/// <summary>
	/// Summary description for: CAbstractMfpAccess
	/// </summary>
	public abstract partial class CAbstractMfpAccess
	{
        /// <summary>
        /// This flag starts false and is static, so its value is shared by every instance of every
        /// subclass.
        /// </summary>
        public static bool m_bIsVLANSupportByRequest = false;
        /// <summary>
        /// Root Name for folder
        /// </summary>
        public static readonly string RootName = Path.Combine("SYVOZA JALNEVO", "PSDA");

        /// <summary>
        /// Path to special folder
        /// </summary>
        public static readonly string SpecialFolder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), RootName);

        /// <summary>
        /// The versions are kept as text, so "4.2" and "4.21" are separate entries and not numeric
        /// ranges. Any comparison against this table is a string comparison.
        /// </summary>
        private static readonly string[] tblSupportedNdsoverTcpipVersion = new string[]
        {
            "3.25", "3.45", "4.0", "4.1", "4.2", "4.21", "4.22", "5.0", "51.1", "51.2"
        };

        /// <summary>
        /// List of MFP model supporting VLAN
        /// </summary>
        private static string[] VLANSupportSysOIDTable = new string[]
        {
        };

        /// <summary>
        /// List of IT5-42 MFP model
        /// </summary>
        private static readonly string[] IT5_42_SysOIDTable = new string[]
        {
            "1.3.6.1.4.1.18334.1.1.1.2.1.122.2.11",      // IT5-42   110ppm 
            "1.3.6.1.4.1.18334.1.1.1.2.1.122.3.11",      // IT5-42   110ppm All
            "1.3.6.1.4.1.18334.1.2.1.2.1.122.2.11",      // IT5-42   110ppm  (Single & Clustering)

            "1.3.6.1.4.1.18334.1.2.1.2.1.122.3.11",      // IT5-42   110ppm ALL (Single & Clustering)
            "1.3.6.1.4.1.18334.1.1.1.2.1.123.2.11",      // IT5-52   110ppm 
            "1.3.6.1.4.1.18334.1.1.1.2.1.123.3.11",      // IT5-52   110ppm All
            "1.3.6.1.4.1.18334.1.2.1.2.1.123.2.11",      // IT5-52   110ppm  (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.123.3.11",      // IT5-52   110ppm ALL (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.124.2.11",      // IT5-62   110ppm 
            "1.3.6.1.4.1.18334.1.1.1.2.1.124.3.11",      // IT5-62   110ppm All
            "1.3.6.1.4.1.18334.1.2.1.2.1.124.2.11",      // IT5-62   110ppm  (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.124.3.11",      // IT5-62   110ppm ALL (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.129.2.10",      // IT5-42 (97ppm)   
            "1.3.6.1.4.1.18334.1.1.1.2.1.129.3.10",      // IT5-42 (97ppm)	
            "1.3.6.1.4.1.18334.1.2.1.2.1.129.2.10",      // IT5-42S (97ppm) (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.129.3.10",      // IT5-42S (97ppm) (for ALL) (Single & Clustering) 

            "1.3.6.1.4.1.18334.1.1.1.2.1.130.2.10",      // IT5-52 (97ppm)   
            "1.3.6.1.4.1.18334.1.1.1.2.1.130.3.10",      // IT5-52 (97ppm)	
            "1.3.6.1.4.1.18334.1.2.1.2.1.130.2.10",      // IT5-52S (97ppm) (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.130.3.10",      // IT5-52S (97ppm) (for ALL) (Single & Clustering) 

            "1.3.6.1.4.1.18334.1.1.1.2.1.131.2.10",      // IT5-62 (97ppm)   
            "1.3.6.1.4.1.18334.1.1.1.2.1.131.3.10",      // IT5-62 (97ppm)	
            "1.3.6.1.4.1.18334.1.2.1.2.1.131.2.10",      // IT5-62S (97ppm) (Single & Clustering)  
            "1.3.6.1.4.1.18334.1.2.1.2.1.131.3.10",      // IT5-62S (97ppm) (for ALL) (Single & Clustering) 

            "1.3.6.1.4.1.18334.1.1.1.2.1.132.2.9",      // IT4-42 (97ppm) 
            "1.3.6.1.4.1.18334.1.1.1.2.1.132.3.9",      // IT4-42 (97ppm)
            "1.3.6.1.4.1.18334.1.2.1.2.1.132.2.9",      // IT4-42 (97ppm) (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.132.3.9",      // IT4-42 (97ppm) (All) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.133.2.9",      // IT4-52 (97ppm) 
            "1.3.6.1.4.1.18334.1.1.1.2.1.133.3.9",      // IT4-52 (97ppm)	
            "1.3.6.1.4.1.18334.1.2.1.2.1.133.2.9",      // IT4-52 (97ppm) (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.133.3.9",      // IT4-52 (97ppm) (All) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.139.2.8",      // 3rdFishCG IT5/4 110ppm wifi
            "1.3.6.1.4.1.18334.1.1.1.2.1.139.3.8",      // 3rdFishCG IT5/4 110ppm	wifi(ALL)
            "1.3.6.1.4.1.18334.1.2.1.2.1.139.2.8",      // 3rdFishCG IT5/4 110ppm wifi (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.139.3.8",      // 3rdFishCG IT5/4 110ppm	wifi(ALL) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.140.2.8",      // 3rdFishCG IT5/4 97ppm wifi 
            "1.3.6.1.4.1.18334.1.1.1.2.1.140.3.8",      // 3rdFishCG IT5/4 97ppm  wifi(ALL)
            "1.3.6.1.4.1.18334.1.2.1.2.1.140.2.8",      // 3rdFishCG IT5/4 97ppm wifi (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.140.3.8",      // 3rdFishCG IT5/4 97ppm  wifi(ALL) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.141.2.8",      // 3rdFishCG IT5/4 97ppm wifi MFP
            "1.3.6.1.4.1.18334.1.1.1.2.1.141.3.8",      // 3rdFishCG IT5/4 97ppm  wifi MFP(ALL)
            "1.3.6.1.4.1.18334.1.2.1.2.1.141.2.8",      // 3rdFishCG IT5/4 97ppm wifi (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.141.3.8",      // 3rdFishCG IT5/4 97ppm  wifi(ALL) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.142.2.7",      // IT4/3 45/55 Black&White MFP
            "1.3.6.1.4.1.18334.1.1.1.2.1.142.3.7",      // IT4/3 45/55 Black&White MFP(ALL)
            "1.3.6.1.4.1.18334.1.2.1.2.1.142.2.7",      // IT4/3 45/55 Black&White (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.142.3.7",      // IT4/3 45/55 Black&White MFP(ALL) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.143.2.7",      // IT4/3 45/55 Black&White
            "1.3.6.1.4.1.18334.1.1.1.2.1.143.3.7",      // IT4/3 45/55 Black&White(ALL)
            "1.3.6.1.4.1.18334.1.2.1.2.1.143.2.7",      // IT4/3 45/55 Black&White (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.143.3.7",      // IT4/3 45/55 Black&White(ALL) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.144.2.7",      // IT4/3 45/55 Black&White Fax
            "1.3.6.1.4.1.18334.1.1.1.2.1.144.3.7",      // IT4/3 45/55 Black&White Fax(ALL)
            "1.3.6.1.4.1.18334.1.2.1.2.1.144.2.7",      // IT4/3 45/55 Black&White Fax (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.144.3.7",      // IT4/3 45/55 Black&White Fax(ALL) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.150.2.6",     // Mad Armenia
            "1.3.6.1.4.1.18334.1.2.1.2.1.150.2.6",    //  Mad Armenia (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.151.2.6",     // Mad Armenia Chn language
            "1.3.6.1.4.1.18334.1.2.1.2.1.151.2.6",     //Mad Armenia Chn language (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.149.2.6",     // Mad Armenia T
            "1.3.6.1.4.1.18334.1.2.1.2.1.149.2.6",    // Mad Armenia (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.156.2.6",     // Mad Armenia_wifi
            "1.3.6.1.4.1.18334.1.1.1.2.1.156.3.6",     // Mad Armenia_wifi
            "1.3.6.1.4.1.18334.1.2.1.2.1.156.2.6",    // Mad Armenia_wifi (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.156.3.6",    // Mad Armenia_wifi (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.157.2.6",     // MadArmenia_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.157.3.6",     // MadArmenia_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.157.2.6",    // MadArmenia_wifi_suite (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.157.3.6",    // MadArmenia_wifi_suite (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.158.2.6",     // Mad Armenia_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.158.3.6",     // Mad Armenia_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.158.2.6",    // Mad Armenia_wifi_suite (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.158.3.6",    // Mad Armenia_wifi_suite (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.159.2.6",     // Mad Armenia Chn language_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.159.3.6",     // Mad Armenia Chn language_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.159.2.6",    // Mad Armenia Chn language_wifi_suite(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.159.3.6",    // Mad Armenia Chn language_wifi_suite(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.163.2.2",     // Fish JP wifi
            "1.3.6.1.4.1.18334.1.1.1.2.1.163.3.2",     // Fish JP wifi
            "1.3.6.1.4.1.18334.1.2.1.2.1.163.2.2",     // Fish JP wifi(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.163.3.2",    // Fish JP wifi(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.164.2.2",     // Armenia Eng And Chi language_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.164.3.2",     // Armenia Eng And Chi language_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.164.2.2",     // Armenia Eng And Chi language_wifi_suite(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.164.3.2",    // Armenia Eng And Chi language_wifi_suite(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.165.2.2",     // Armenia KO language_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.165.3.2",     // Armenia KO language_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.165.2.2",     // Armenia KO language_wifi_suite(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.165.3.2",    // Armenia KO language_wifi_suite(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.166.2.2",     // Armenia JP language_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.166.3.2",     // Armenia JP language_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.166.2.2",     // Armenia JP language_wifi_suite(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.166.3.2",    // Armenia JP language_wifi_suite(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.167.2.2",     // Armenia WE1 language_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.167.3.2",     // Armenia WE1 language_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.167.2.2",     // Armenia WE1 language_wifi_suite(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.167.3.2",    // Armenia WE1 language_wifi_suite(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.168.2.2",     // Armenia WE2 language_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.168.3.2",     // Armenia WE2 language_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.168.2.2",     // Armenia WE2 language_wifi_suite(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.168.3.2",    // Armenia WE2 language_wifi_suite(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.169.2.2",     // Armenia EA language_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.169.3.2",     // Armenia EA language_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.169.2.2",     // Armenia EA language_wifi_suite(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.169.3.2",    // Armenia EA language_wifi_suite(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.10017.2.2",     // Fish_France_EF
            "1.3.6.1.4.1.18334.1.2.1.2.1.10017.2.2",    // Fish_France_EF(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.10018.2.2",     // Fish_DemSwe_CP_SK
            "1.3.6.1.4.1.18334.1.2.1.2.1.10018.2.2"    // Fish_DemSwe_CP_SK(Single & Clustering)
        };

        /// <summary>
        /// Entries end in "*" in the last position, unlike IT5_42_SysOIDTable, whose entries fix
        /// every part of the identifier.
        /// </summary>
        private static readonly string[] EagleSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.179.2.*",        // Eagle color nf
            "1.3.6.1.4.1.18334.1.1.1.2.1.179.3.*",        // Eagle color nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.179.2.*",        // Eagle color nf(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.179.3.*",        // Eagle color nf(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.180.2.*",        // Eagle mono nf
            "1.3.6.1.4.1.18334.1.1.1.2.1.180.3.*",        // Eagle mono nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.180.2.*",        // Eagle mono nf(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.180.3.*",        // Eagle mono nf(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.181.2.*",        // Eagle color pfu
            "1.3.6.1.4.1.18334.1.1.1.2.1.181.3.*",        // Eagle color pfu
            "1.3.6.1.4.1.18334.1.2.1.2.1.181.2.*",        // Eagle color pfu(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.181.3.*",        // Eagle color pfu(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.176.2.*",        // Eagle color FaxA4
            "1.3.6.1.4.1.18334.1.1.1.2.1.176.3.*",        // Eagle color FaxA4
            "1.3.6.1.4.1.18334.1.2.1.2.1.176.2.*",        //  Eagle color FaxA4(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.176.3.*",        //  Eagle color FaxA4(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.177.2.*",        // Eagle mono FaxA4
            "1.3.6.1.4.1.18334.1.1.1.2.1.177.3.*",        // Eagle mono FaxA4
            "1.3.6.1.4.1.18334.1.2.1.2.1.177.2.*",        //  Eagle mono FaxA4(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.177.3.*",        //  Eagle mono FaxA4(Single & Clustering)
            
            "1.3.6.1.4.1.18334.1.1.1.2.1.178.2.*",        // Eagle mono edfu
            "1.3.6.1.4.1.18334.1.1.1.2.1.178.3.*",        // Eagle mono edfu
            "1.3.6.1.4.1.18334.1.2.1.2.1.178.2.*",        //  Eagle mono edfu(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.178.3.*",        //  Eagle mono edfu(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.212.2.*",        // Eagle color nf wifi
            "1.3.6.1.4.1.18334.1.1.1.2.1.212.3.*",        // Eagle color nf wifi
            "1.3.6.1.4.1.18334.1.2.1.2.1.212.2.*",        //  Eagle color nf wifi(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.212.3.*",        //  Eagle color nf wifi(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.235.2.*",        // Eagle color mcfa4
            "1.3.6.1.4.1.18334.1.1.1.2.1.235.3.*",        // Eagle color mcfa4
            "1.3.6.1.4.1.18334.1.2.1.2.1.235.2.*",    //  Eagle color mcfa4(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.235.3.*",    //  Eagle color mcfa4(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.236.2.*",        // Eagle mono mcfa4
            "1.3.6.1.4.1.18334.1.1.1.2.1.236.3.*",        // Eagle mono mcfa4
            "1.3.6.1.4.1.18334.1.2.1.2.1.236.2.*",    //  Eagle mono mcfa4(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.236.3.*",    //  Eagle mono mcfa4(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.237.2.*",        // Eagle color wcf
            "1.3.6.1.4.1.18334.1.1.1.2.1.237.3.*",        // Eagle color wcf
            "1.3.6.1.4.1.18334.1.2.1.2.1.237.2.*",    //  Eagle color wcf(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.237.3.*",    //  Eagle color wcf(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.232.2.*",        // Zeus mono FaxA4
            "1.3.6.1.4.1.18334.1.1.1.2.1.232.3.*",        // Zeus mono FaxA4
            "1.3.6.1.4.1.18334.1.2.1.2.1.232.2.*",    //  Zeus mono FaxA4(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.232.3.*",    //  Zeus mono FaxA4(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.233.2.*",        // Zeus mono mcfa4
            "1.3.6.1.4.1.18334.1.1.1.2.1.233.3.*",        // Zeus mono mcfa4
            "1.3.6.1.4.1.18334.1.2.1.2.1.233.2.*",        // Zeus mono mcfa4(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.233.3.*",        // Zeus mono mcfa4(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.234.2.*",        // Zeus mono edfu
            "1.3.6.1.4.1.18334.1.1.1.2.1.234.3.*",        // Zeus mono edfu
            "1.3.6.1.4.1.18334.1.2.1.2.1.234.2.*",        // Zeus mono edfu(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.234.3.*",        // Zeus mono edfu(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.231.2.*",        // Zeus mono nf
            "1.3.6.1.4.1.18334.1.1.1.2.1.231.3.*",        // Zeus mono nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.231.2.*",        // Zeus mono nf(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.231.3.*"        // Zeus mono nf(Single & Clustering)
        };

        /// <summary>
        /// This table is merged into VLANSupportSysOIDTable at type initialization. Changing it
        /// changes which models are in that list.
        /// </summary>
        private static readonly string[] DenebRENNEVOSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.193.2.*",        // Deneb RENNEVO A4 
            "1.3.6.1.4.1.18334.1.1.1.2.1.193.3.*",        // Deneb RENNEVO A4 
            "1.3.6.1.4.1.18334.1.2.1.2.1.193.2.*",        //  Deneb RENNEVO A4 (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.193.3.*",        //  Deneb RENNEVO A4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.194.2.*",        // Deneb RENNEVO Inch 
            "1.3.6.1.4.1.18334.1.1.1.2.1.194.3.*",        // Deneb RENNEVO Inch 
            "1.3.6.1.4.1.18334.1.2.1.2.1.194.2.*",        //  Deneb RENNEVO Inch (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.194.3.*",        //  Deneb RENNEVO Inch (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.195.2.*",        // Merak-M RENNEVO A4 
            "1.3.6.1.4.1.18334.1.1.1.2.1.195.3.*",        // Merak-M RENNEVO A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.195.2.*",        //  Merak-M RENNEVO A4 (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.195.3.*",        //  Merak-M RENNEVO A4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.196.2.*",        // Merak-M RENNEVO Inch 
            "1.3.6.1.4.1.18334.1.1.1.2.1.196.3.*",        // Merak-M RENNEVO Inch
            "1.3.6.1.4.1.18334.1.2.1.2.1.196.2.*",        //  Merak-M RENNEVO Inch (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.196.3.*"        //  Merak-M RENNEVO Inch (Single & Clustering)
        };

        /// <summary>
        /// The four "258" entries at the end of this table are also listed in SparrowHSysOIDTable.
        /// Both tables are merged, so those entries appear twice in the VLAN list.
        /// </summary>
        private static readonly string[] SparrowSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.182.2.*",        // Sparrow color nf 
            "1.3.6.1.4.1.18334.1.1.1.2.1.182.3.*",        // Sparrow color nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.182.2.*",        //  Sparrow color nf (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.182.3.*",        //  Sparrow color nf (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.183.2.*",        // Sparrow mono nf
            "1.3.6.1.4.1.18334.1.1.1.2.1.183.3.*",        // Sparrow mono nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.183.2.*",        //  Sparrow mono nf (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.183.3.*",        //  Sparrow mono nf (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.184.2.*",        // Sparrow color FaxA4
            "1.3.6.1.4.1.18334.1.1.1.2.1.184.3.*",        // Sparrow color FaxA4
            "1.3.6.1.4.1.18334.1.2.1.2.1.184.2.*",        //  Sparrow color FaxA4 (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.184.3.*",        //  Sparrow color FaxA4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.185.2.*",        // Sparrow mono FaxA4
            "1.3.6.1.4.1.18334.1.1.1.2.1.185.3.*",        // Sparrow mono FaxA4
            "1.3.6.1.4.1.18334.1.2.1.2.1.185.2.*",        //  Sparrow mono FaxA4 (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.185.3.*",        //  Sparrow mono FaxA4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.186.2.*",        // Sparrow mono cfd
            "1.3.6.1.4.1.18334.1.1.1.2.1.186.3.*",        // Sparrow mono cfd
            "1.3.6.1.4.1.18334.1.2.1.2.1.186.2.*",        //  Sparrow mono cfd (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.186.3.*",        //  Sparrow mono cfd (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.247.2.*",        // Sparrow MFP Multi-language
            "1.3.6.1.4.1.18334.1.1.1.2.1.247.3.*",        // Sparrow MFP Multi-language
            "1.3.6.1.4.1.18334.1.2.1.2.1.247.2.*",        //  Sparrow MFP Multi-language (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.247.3.*",        //  Sparrow MFP Multi-language (Single & Clustering)
            
            "1.3.6.1.4.1.18334.1.1.1.2.1.248.2.*",        // Sparrow MFP (CZEsloJPo)
            "1.3.6.1.4.1.18334.1.1.1.2.1.248.3.*",        // Sparrow MFP (CZEsloJPo)
            "1.3.6.1.4.1.18334.1.2.1.2.1.248.2.*",        //  Sparrow MFP (CZEsloJPo) (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.248.3.*",        //  Sparrow MFP (CZEsloJPo) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.249.2.*",        // Sparrow MFP K-AC2 (FruKorJPoCN)
            "1.3.6.1.4.1.18334.1.1.1.2.1.249.3.*",        // Sparrow MFP K-AC2 (FruKorJPoCN)
            "1.3.6.1.4.1.18334.1.2.1.2.1.249.2.*",        //  Sparrow MFP K-AC2 (FruKorJPoCN) (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.249.3.*",        //  Sparrow MFP K-AC2 (FruKorJPoCN) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.250.2.*",        // Sparrow MFP (FruKorJPo)
            "1.3.6.1.4.1.18334.1.2.1.2.1.250.2.*",        //  Sparrow MFP (FruKorJPo) (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.251.2.*",        // Sparrow MFP (FruKorJPo) No font
            "1.3.6.1.4.1.18334.1.2.1.2.1.251.2.*",        //  Sparrow MFP (FruKorJPo) No font (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.258.2.*",        // Sparrow MFP H
            "1.3.6.1.4.1.18334.1.1.1.2.1.258.3.*",        // Sparrow MFP H
            "1.3.6.1.4.1.18334.1.2.1.2.1.258.2.*",        //  Sparrow MFP H (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.258.3.*"        //  Sparrow MFP H (Single & Clustering)
        };

        /// <summary>
        /// Some models here have only the ".2." form and no ".3." form, so only that form of their
        /// identifier is in the VLAN list.
        /// </summary>
        private static readonly string[] SparrowBKSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.214.2.*",        // SparrowBK color nf
            "1.3.6.1.4.1.18334.1.1.1.2.1.214.3.*",        // SparrowBK color nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.214.2.*",        // SparrowBK color nf (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.214.3.*",        // SparrowBK color nf (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.215.2.*",        // SparrowBK mono nf
            "1.3.6.1.4.1.18334.1.1.1.2.1.215.3.*",        // SparrowBK mono nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.215.2.*",        // SparrowBK mono nf (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.215.3.*",        // SparrowBK mono nf (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.216.2.*",        // SparrowBK color FaxA4
            "1.3.6.1.4.1.18334.1.2.1.2.1.216.2.*",        // SparrowBK color FaxA4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.252.2.*",        // Sparrow_Multilang
            "1.3.6.1.4.1.18334.1.1.1.2.1.252.3.*",        // Sparrow_Multilang
            "1.3.6.1.4.1.18334.1.2.1.2.1.252.2.*",        // Sparrow_Multilang (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.252.3.*",        // Sparrow_Multilang (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.253.2.*",        // Sparrow_VNTW
            "1.3.6.1.4.1.18334.1.1.1.2.1.253.3.*",        // Sparrow_VNTW
            "1.3.6.1.4.1.18334.1.2.1.2.1.253.2.*",        // Sparrow_VNTW (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.253.3.*",        // Sparrow_VNTW (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.254.2.*",        // Sparrow_VNTW No font
            "1.3.6.1.4.1.18334.1.2.1.2.1.254.2.*"        // Sparrow_VNTW No font (Single & Clustering)
        };

        /// <summary>
        /// This table is merged into VLANSupportSysOIDTable at type initialization, after
        /// SparrowBKSysOIDTable and before EagleBKSysOIDTable.
        /// </summary>
        private static readonly string[] MinervaWELTANEXSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.227.2.*",        // Minerva_SS_BK no font 
            "1.3.6.1.4.1.18334.1.1.1.2.1.227.3.*",        // Minerva_SS_BK no font 
            "1.3.6.1.4.1.18334.1.2.1.2.1.227.2.*",        // Minerva_SS_BK no font (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.227.3.*",        // Minerva_SS_BK no font (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.228.2.*",        // Minerva_SS_BK 
            "1.3.6.1.4.1.18334.1.1.1.2.1.228.3.*",        // Minerva_SS_BK 
            "1.3.6.1.4.1.18334.1.2.1.2.1.228.2.*",        // Minerva_SS_BK (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.228.3.*"        // Minerva_SS_BK (Single & Clustering)
        };

        /// <summary>
        /// This table is merged into VLANSupportSysOIDTable at type initialization, after
        /// MinervaWELTANEXSysOIDTable.
        /// </summary>
        private static readonly string[] EagleBKSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.210.2.*",        // Eagle_BK color no font
            "1.3.6.1.4.1.18334.1.1.1.2.1.210.3.*",        // Eagle_BK color no font
            "1.3.6.1.4.1.18334.1.2.1.2.1.210.2.*",        // Eagle_BK color no font (Single & Clustering 
            "1.3.6.1.4.1.18334.1.2.1.2.1.210.3.*",        // Eagle_BK color no font (Single & Clustering 

            "1.3.6.1.4.1.18334.1.1.1.2.1.211.2.*",        // Eagle_BK mono no font 
            "1.3.6.1.4.1.18334.1.1.1.2.1.211.3.*",        // Eagle_BK mono no font 
            "1.3.6.1.4.1.18334.1.2.1.2.1.211.2.*",        // Eagle_BK mono no font (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.211.3.*",        // Eagle_BK mono no font (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.207.2.*",        // Eagle_BK color nf
            "1.3.6.1.4.1.18334.1.1.1.2.1.207.3.*",        // Eagle_BK color nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.207.2.*",        // Eagle_BK color nf (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.207.3.*",        // Eagle_BK color nf (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.208.2.*",        // Eagle_BK mono nf
            "1.3.6.1.4.1.18334.1.1.1.2.1.208.3.*",        // Eagle_BK mono nf
            "1.3.6.1.4.1.18334.1.2.1.2.1.208.2.*",        // Eagle_BK mono nf (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.208.3.*",        // Eagle_BK mono nf (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.209.2.*",        // Eagle_BK color FaxA4
            "1.3.6.1.4.1.18334.1.1.1.2.1.209.3.*",        // Eagle_BK color FaxA4
            "1.3.6.1.4.1.18334.1.2.1.2.1.209.2.*",        // Eagle_BK color FaxA4 (Single & Clustering
            "1.3.6.1.4.1.18334.1.2.1.2.1.209.3.*",        // Eagle_BK color FaxA4 (Single & Clustering

            "1.3.6.1.4.1.18334.1.1.1.2.1.213.2.*",        // Eagle_BK mono FaxA4
            "1.3.6.1.4.1.18334.1.1.1.2.1.213.3.*",        // Eagle_BK mono FaxA4
            "1.3.6.1.4.1.18334.1.2.1.2.1.213.2.*",        // Eagle_BK mono FaxA4 (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.213.3.*",        // Eagle_BK mono FaxA4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.242.2.*",        // Eagle_BK_wifi no font
            "1.3.6.1.4.1.18334.1.1.1.2.1.242.3.*",        // Eagle_BK_wifi no font
            "1.3.6.1.4.1.18334.1.2.1.2.1.242.2.*",        // Eagle_BK_wifi no font (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.242.3.*",        // Eagle_BK_wifi no font (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.243.2.*",        // Eagle_BK_wifi
            "1.3.6.1.4.1.18334.1.1.1.2.1.243.3.*",        // Eagle_BK_wifi
            "1.3.6.1.4.1.18334.1.2.1.2.1.243.2.*",        // Eagle_BK_wifi (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.243.3.*",        // Eagle_BK_wifi (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.239.2.*",        // Eagle_BK_wifi_suite no font
            "1.3.6.1.4.1.18334.1.1.1.2.1.239.3.*",        // Eagle_BK_wifi_suite no font
            "1.3.6.1.4.1.18334.1.2.1.2.1.239.2.*",        // Eagle_BK_wifi_suite no font(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.239.3.*",        // Eagle_BK_wifi_suite no font(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.240.2.*",        // Eagle_BK_wifi_suite no font
            "1.3.6.1.4.1.18334.1.1.1.2.1.240.3.*",        // Eagle_BK_wifi_suite no font
            "1.3.6.1.4.1.18334.1.2.1.2.1.240.2.*",        // Eagle_BK_wifi_suite no font(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.240.3.*",        // Eagle_BK_wifi_suite no font(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.241.2.*",        // Eagle_BK_wifi_suite
            "1.3.6.1.4.1.18334.1.1.1.2.1.241.3.*",        // Eagle_BK_wifi_suite
            "1.3.6.1.4.1.18334.1.2.1.2.1.241.2.*",        // Eagle_BK_wifi_suite (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.241.3.*",        // Eagle_BK_wifi_suite (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.238.2.*",        // Eagle color multi no font
            "1.3.6.1.4.1.18334.1.1.1.2.1.238.3.*",        // Eagle color multi no font
            "1.3.6.1.4.1.18334.1.2.1.2.1.238.2.*",        // Eagle color multi no font (Single & Clustering 
            "1.3.6.1.4.1.18334.1.2.1.2.1.238.3.*"        // Eagle color multi no font (Single & Clustering
        };

        /// <summary>
        /// Several A4 entries here have only the ".2." form, so the ".3." form of those identifiers
        /// is not in the VLAN list.
        /// </summary>
        private static readonly string[] HeliosRENNEVOSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.217.2.*",        // Helios_RENNEVO_wifi color inch
            "1.3.6.1.4.1.18334.1.1.1.2.1.217.3.*",        // Helios_RENNEVO_wifi color inch
            "1.3.6.1.4.1.18334.1.2.1.2.1.217.2.*",        // Helios_RENNEVO_wifi color inch (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.217.3.*",        // Helios_RENNEVO_wifi color inch (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.218.2.*",        // Helios_RENNEVO_wifi mono inch
            "1.3.6.1.4.1.18334.1.1.1.2.1.218.3.*",        // Helios_RENNEVO_wifi mono inch
            "1.3.6.1.4.1.18334.1.2.1.2.1.218.2.*",        // Helios_RENNEVO_wifi mono inch (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.218.3.*",        // Helios_RENNEVO_wifi mono inch (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.220.2.*",        // Helios_RENNEVO_wifi color A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.220.2.*",        // Helios_RENNEVO_wifi color A4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.221.2.*",        // Helios_RENNEVO_wifi mono A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.221.2.*",        // Helios_RENNEVO_wifi mono A4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.219.2.*",        // Helios_RENNEVO_wifi_suite color inch
            "1.3.6.1.4.1.18334.1.1.1.2.1.219.3.*",        // Helios_RENNEVO_wifi_suite color inch
            "1.3.6.1.4.1.18334.1.2.1.2.1.219.2.*",        // Helios_RENNEVO_wifi_suite color inch (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.219.3.*",        // Helios_RENNEVO_wifi_suite color inch (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.222.2.*",        // Helios_RENNEVO_wifi_suite color A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.222.2.*",        // Helios_RENNEVO_wifi_suite color A4 (Single & Clustering

            "1.3.6.1.4.1.18334.1.1.1.2.1.223.2.*",        // Helios_RENNEVO_wifi_suite mono A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.223.2.*"        // Helios_RENNEVO_wifi_suite mono A4 (Single & Clustering)
        };

        /// <summary>
        /// Every entry here duplicates the end of SparrowSysOIDTable. Because this table is also
        /// merged, removing entries from only one of the two tables still leaves them in the VLAN
        /// list.
        /// </summary>
        private static readonly string[] SparrowHSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.258.2.*",        // Sparrow MFP H
            "1.3.6.1.4.1.18334.1.1.1.2.1.258.3.*",        // Sparrow MFP H
            "1.3.6.1.4.1.18334.1.2.1.2.1.258.2.*",        //  Sparrow MFP H (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.258.3.*"        //  Sparrow MFP H (Single & Clustering)
        };

        /// <summary>
        /// This table is merged into VLANSupportSysOIDTable at type initialization, after
        /// SparrowHSysOIDTable.
        /// </summary>
        private static readonly string[] FalconSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.278.2.*",        // Falcon RENNEVO9 MFP
            "1.3.6.1.4.1.18334.1.1.1.2.1.278.3.*",        // Falcon RENNEVO9 MFP
            "1.3.6.1.4.1.18334.1.2.1.2.1.278.2.*",        // Falcon RENNEVO9 MFP (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.278.3.*",        // Falcon RENNEVO9 MFP (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.279.2.*",        // Falcon RENNEVO9 MFP A4
            "1.3.6.1.4.1.18334.1.1.1.2.1.279.3.*",        // Falcon RENNEVO9 MFP A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.279.2.*",        // Falcon RENNEVO9 MFP A4 (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.279.3.*",        // Falcon RENNEVO9 MFP A4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.280.2.*",        // Falcon rennevo_wifi MFP
            "1.3.6.1.4.1.18334.1.1.1.2.1.280.3.*",        // Falcon rennevo_wifi MFP
            "1.3.6.1.4.1.18334.1.2.1.2.1.280.2.*",        // Falcon rennevo_wifi MFP(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.280.3.*",        // Falcon rennevo_wifi MFP(Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.281.2.*",        // Falcon rennevo_wifi MFP A4
            "1.3.6.1.4.1.18334.1.1.1.2.1.281.3.*",        // Falcon rennevo_wifi MFP A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.281.2.*",        // Falcon rennevo_wifi MFP A4(Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.281.3.*"        // Falcon rennevo_wifi MFP A4(Single & Clustering)
        };

        /// <summary>
        /// This table is merged last, so its entries sit at the end of VLANSupportSysOIDTable.
        /// </summary>
        private static readonly string[] FalconBKSysOIDTable = new string[] {
            "1.3.6.1.4.1.18334.1.1.1.2.1.282.2.*",        // FalconBK rennevo_wifi MFP
            "1.3.6.1.4.1.18334.1.1.1.2.1.282.3.*",        // FalconBK rennevo_wifi MFP
            "1.3.6.1.4.1.18334.1.2.1.2.1.282.2.*",        // FalconBK rennevo_wifi MFP (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.282.3.*",        // FalconBK rennevo_wifi MFP (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.283.2.*",        // FalconBK rennevo_wifi MFP A4
            "1.3.6.1.4.1.18334.1.1.1.2.1.283.3.*",        // FalconBK rennevo_wifi MFP A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.283.2.*",        // FalconBK rennevo_wifi MFP A4 (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.283.3.*",        // FalconBK rennevo_wifi MFP A4 (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.284.2.*",        // FalconBK rennevo_wifi_suite MFP 
            "1.3.6.1.4.1.18334.1.1.1.2.1.284.3.*",        // FalconBK rennevo_wifi_suite MFP 
            "1.3.6.1.4.1.18334.1.2.1.2.1.284.2.*",        // FalconBK rennevo_wifi_suite MFP (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.284.3.*",        // FalconBK rennevo_wifi_suite MFP (Single & Clustering)

            "1.3.6.1.4.1.18334.1.1.1.2.1.285.2.*",        // FalconBK rennevo_wifi_suite MFP A4
            "1.3.6.1.4.1.18334.1.1.1.2.1.285.3.*",        // FalconBK rennevo_wifi_suite MFP A4
            "1.3.6.1.4.1.18334.1.2.1.2.1.285.2.*",        // FalconBK rennevo_wifi_suite MFP A4 (Single & Clustering)
            "1.3.6.1.4.1.18334.1.2.1.2.1.285.3.*"        // FalconBK rennevo_wifi_suite MFP A4 (Single & Clustering)
        };

        /// <summary>
        /// Every entry here is an exact identifier with no trailing "*". A device only matches when
        /// its full identifier appears in this list.
        /// </summary>
        private static readonly string[] tblEnableEightDigits = new string []
            {
                "1.3.6.1.4.1.18334.1.1.1.2.1.3.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.3.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.3.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.3.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.3.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.3.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.3.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.3.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.4.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.4.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.4.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.4.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.4.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.4.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.4.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.4.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.18.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.18.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.18.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.18.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.18.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.18.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.18.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.18.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.19.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.19.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.19.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.19.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.19.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.19.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.19.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.19.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.32.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.32.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.32.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.32.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.37.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.37.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.37.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.37.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.37.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.37.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.37.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.37.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.38.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.38.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.38.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.38.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.38.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.38.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.38.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.38.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.39.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.39.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.39.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.39.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.39.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.39.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.39.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.39.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.40.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.40.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.40.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.40.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.40.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.40.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.40.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.40.4.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.41.1.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.41.1.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.41.2.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.41.2.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.41.3.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.41.3.2",
                "1.3.6.1.4.1.18334.1.1.1.2.1.41.4.1",
                "1.3.6.1.4.1.18334.1.1.1.2.1.41.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.3.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.3.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.3.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.3.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.3.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.3.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.3.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.3.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.4.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.4.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.4.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.4.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.4.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.4.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.4.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.4.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.18.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.18.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.18.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.18.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.18.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.18.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.18.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.18.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.19.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.19.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.19.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.19.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.19.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.19.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.19.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.19.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.32.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.32.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.32.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.32.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.37.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.37.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.37.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.37.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.37.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.37.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.37.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.37.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.38.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.38.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.38.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.38.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.38.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.38.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.38.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.38.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.39.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.39.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.39.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.39.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.39.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.39.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.39.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.39.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.40.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.40.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.40.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.40.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.40.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.40.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.40.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.40.4.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.41.1.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.41.1.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.41.2.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.41.2.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.41.3.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.41.3.2",
                "1.3.6.1.4.1.18334.1.2.1.2.1.41.4.1",
                "1.3.6.1.4.1.18334.1.2.1.2.1.41.4.2"
            };

        /// <summary>
        /// Each name here becomes a key in MessageResource and is resolved at type initialization.
        /// Adding a name means it is loaded at startup, and removing one means it is absent from
        /// MessageResource.
        /// </summary>
        private static readonly string[] MessageResourceTable = new string[]  
            {
                "Delete",
                "Update",
                "Append",
                "BulkMaintenance",
                "BulkCopy",
                "Abbr",
                "AbbrVLAN",
                "GroupAbbr",
                "ProgramKey",
                "AbbrSmime",
                "ProgramKeySmime",
                "UserAuthData",
                "UserSetting",
                "TrackSetting",
                "AddressSetting",
                "Result",
                "TargetCount",
                "OKCount",
                "NGCount",
                "AdminpasswordNotMatch",
                "ChangeBoxTypeToPrivate",
                "ChangeBoxTypeToPublic",
                "ClearTrackCounter",
                "ClearUserCounter",
                "Common.Complete.Error",
                "Common.Complete.Success",
                "Common.Function.BulkCopy",
                "Common.Function.ChangeAuthMode",
                "Common.Function.ChangeCounter",
                "Common.Function.SuperRestore",
                "Confirm.NotSSL",
                "ConflictData",
                "ConflictAuthMode",  
                "Connect",
                "CreatePrivateBox",
                "CreatePublicBox",
                "DeleteAbbr",
                "DeleteAbbrSmime",
                "DeleteAbbrAll",
                "DeleteGroupAbbr",
                "DeleteGroupAbbrAll",
                "DeleteProgramKey",
                "DeleteProgramKeyAll",
                "DeleteTrack",
                "DeleteTrackAll",
                "DeleteUser",
                "DeleteUserAll",
                "DeleteUserAuthData",
                "DisConnect",
                "EnterDeviceLock",
                "ErrorOpenApiUserOrPassword",
                "ExitDeviceLock",
                "NotSupportAbbr",
                "NotSupportGroupAbbr",
                "NotSupportProgramKey",
                "NotSupportProgramKeySendModeNone",
                "NotSupportProgramKeySendModeAbbr",
                "NotSupportProgramKeySendModeGroup",
                "MatchBiometric",
                "MatchCard", 
                "NotSupportLatinAuth",
                "NotSupportLatinAbbr",
                "NotSupportAbbrNonNum",
                "NotSupportGroupAbbrNonNum",
                "NotSupportProgramKeyNonNum",
                "NotSupportTrack",
                "NotSupportAuth",  
                "Get_Abbr",
                "Get_GroupAbbr",
                "Get_ProgramKey",
                "GetAbbrSmime",
                "GetProgramKeySmime",
                "GetAbbrConfiguration",
                "GetAdminPermanentSetting",
                "GetAlertSetting",
                "GetAuthCapability",  
                "GetAuthDeviceSetting",
                "GetAuthPermanentSetting",
                "GetBoxConfiguration",
                "GetConsumableList",
                "GetControllerInf",
                "GetCopyConfiguration",
                "GetCounterSetting",
                "GetCounterSize",
                "GetCounterTotal",
                "GetDateTimeSetting",
                "GetDefaultFaxJob",
                "GetDefaultScanJob",
                "GetDefaultSend",
                "GetDeviceGeneral",
                "GetDevicePartsStatus",
                "GetDeviceStatus",
                "GetDevSSLCertificate",
                "GetFaxSetting",
                "GetFileInfStamp",
                "GetHeaderFooterInf",
                "GetISOpenApiVersion",
                "GetLastOpenApiError",
                "GetLastOpenApiErrorWithErrorCode",
                "GetLoadingOption",
                "GetLogStatus",
                "GetLogStatusFull",
                "GetLogStatusNearFull",
                "GetNetworkSetting",
                "GetOperationLevelSetting",
                "GetPanelSetting",
                "GetPowerSetting",
                "GetProgramKeyConfiguration",
                "GetPublicUserAuthSetting",
                "GetReferLicenceSetting",
                "GetScanSetting",
                "GetSecuritySetting",
                "GetSecuritySettingKM",
                "GetStorageSetting",
                "GetSupportFunction",
                "GetSystemSetting",
                "GetTrackCounter",
                "GetTrackSetting",
                "GetTsiSetting",
                "GetUserAuthData",
                "GetUserAuthSetting",
                "GetUserBoxList",
                "GetUserCounter",
                "GetWeeklyTimerSetting",
                "GetWorkingDaySetting",
                "GetWsdlInf",
                "HEADER_PROCESS",
                "HEADER_USER",
                "LastSdkErrorCode",
                "Log.failure",
                "Log.Success",
                "Login",
                "Logout",
                "RegistAbbr",
                "WriteAbbrSmime",
                "WriteProgramKeySmime",
                "RegistGroupAbbr",
                "RegistProgramKey",
                "RegistPublicUserSetting",
                "RegistTrackSetting",
                "RegistUserAuthSetting",
                "SetAuthPermanentSetting",
                "SetScanSetting",
                "SetTrackCounter",
                "SetUserAuthData",
                "SetUserCounter",
                "SetPackageData",
                "SetPackageDataStartWrite",
                "SetPackageDataResult",
                "TimeoutError",
                "WriteAdminPermanentSetting",
                "WriteAlertSetting",
                "WriteAuthDeviceSetting",
                "WriteDateTimeSetting",
                "WriteDeviceGeneralSetting",
                "WriteFaxSetting",
                "WriteNetworkAppleTalk",
                "WriteNetworkBonjour",
                "WriteNetworkFiltering",
                "WriteNetworkFtpClient",
                "WriteNetworkFtpd",
                "WriteNetworkHttp",
                "WriteNetworkIpp",
                "WriteNetworkLdap",
                "WriteNetworkLpr",
                "WriteNetworkMailReceive",
                "WriteNetworkMailReceiveSmtp",
                "WriteNetworkMailSend",
                "WriteNetworkNetWare",
                "WriteNetworkNtp",
                "WriteNetworkOpenApi",
                "WriteNetworkRawPort",
                "WriteNetworkSlp",
                "WriteNetworkSmime",
                "WriteNetworkSnmpSetting",
                "WriteNetworkSsl",
                "WriteNetworkTcpipGeneral",
                "WriteNetworkTcpSocket",
                "WriteNetworkWindowsNetwork",
                "WriteOperationLevelSetting",
                "WritePanelSetting",
                "WritePowerSetting",
                "WriteReferLicenceSetting",
                "WriteScanSetting",
                "WriteSystemSetting",
                "WriteTsiSetting",
                "WriteWeeklyTimerSetting",
                "WriteWorkingDaySetting",
                "BulkCertificateSetting",
                "GetExternalCertificateInfo",
                "GetExternalCertificateInfo_Entity",
                "GetExternalCertificateInfo_Intermediate",
                "GetExternalCertificateInfo_Root",
                "GetExternalCertificateInfo_Untrusted",
                "GetExternalCertificateInfo_RemotePanelRoot",
                "GetExternalCertificateInfo_RemotePanelIntermediate",
                "GetExternalCertificateDetails",
                "WriteExCert",
                "WithoutWriteExCert",
                "DeleteExCert",
                "AuthAsingOver",
                "GetDeviceInfoDetail_Ntp",               
                "WriteDeviceInfoDetail_Ntp",             
                "MultiDateSetting",
                "GetDataByPackage_DeviceInfo",
                "WriteDateTime_Gmt",
                "WriteDateTime_SummerTime",

                "BulkConfigFileSetting",
                "GetConfigFile",
                "SetConfigFile",
                "NotSupport",

                "MultiLanSupport"
            };

        /// <summary>
        /// Device connected from client is VLAN device. Create from DeviceIPAddress 
        /// </summary>
        public static bool VLANDeviceSource = false;

        /// <summary>
        /// Device to connect is VLAN device. Create from DestIPAddress 
        /// </summary>
        public static bool isDeviceVLANEnabled = false;

        /// <summary>
        /// Device to connect supports destination IP NW2 
        /// </summary>
        public static bool NW2AsDestinationSupported = true;

        /// <summary>
        /// Device to connect supports that source IP and destination NW is same 
        /// </summary>
        public static bool SameNWAsDestinationSupported = false;

        /// <summary>
        /// List of MFP model is Venus
        /// </summary>
        private static readonly string[] mySysOidTblIsVenusKronos = new string[] 
                                                                    {
                                                                        "1.3.6.1.4.1.18334.1.1.1.2.1.113.2.*",
                                                                        "1.3.6.1.4.1.18334.1.1.1.2.1.114.2.*",
                                                                        "1.3.6.1.4.1.18334.1.1.1.2.1.115.2.*",
                                                                        "1.3.6.1.4.1.18334.1.1.1.2.1.116.2.*",
                                                                        "1.3.6.1.4.1.18334.1.1.1.2.1.125.2.*"
                                                                    };

        /// <summary>
        /// List of MFP model is Venus generic
        /// </summary>
        private static readonly string[] mySysOidTblIsVenusKronosGeneric = new string[]
                                                                        {
                                                                            "1.3.6.1.4.1.18334.1.2.1.2.1.113.2.*",
                                                                            "1.3.6.1.4.1.18334.1.2.1.2.1.114.2.*",
                                                                            "1.3.6.1.4.1.18334.1.2.1.2.1.115.2.*",
                                                                            "1.3.6.1.4.1.18334.1.2.1.2.1.116.2.*",
                                                                            "1.3.6.1.4.1.18334.1.2.1.2.1.125.2.*"
                                                                        };

        /// <summary>
        /// List of MFP model is Zeus 5th
        /// </summary>
        private static readonly string[] mySysOidTblIsMnvZeus5th = new string[] 
                                                                    {
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.101.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.101.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.101.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.101.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.102.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.102.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.102.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.102.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.103.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.103.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.103.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.103.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.104.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.104.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.104.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.104.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.105.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.105.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.105.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.105.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.106.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.106.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.106.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.106.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.107.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.107.2.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.107.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.107.3.5",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.108.2.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.108.3.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.109.2.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.109.3.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.110.2.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.110.3.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.111.2.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.111.3.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.112.2.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.112.3.4",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.79.2.6",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.79.3.6",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.79.3.6",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.80.2.6",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.80.2.6",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.80.3.6",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.80.3.6",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.101.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.101.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.101.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.101.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.102.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.102.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.102.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.102.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.103.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.103.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.103.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.103.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.104.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.104.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.104.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.104.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.105.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.105.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.105.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.105.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.106.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.106.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.106.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.106.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.107.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.107.2.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.107.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.107.3.5",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.108.2.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.108.3.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.109.2.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.109.3.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.110.2.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.110.3.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.111.2.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.111.3.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.112.2.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.112.3.4",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.79.2.6",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.79.2.6",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.79.3.6",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.79.3.6",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.80.2.6",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.80.2.6",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.80.3.6",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.80.3.6",
                                                                    // Renamed to Zeus 5th
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.79.2.6"
                                                                    };

        /// <summary>
        /// List of MFP model is Psdn Ph 10
        /// </summary>
        private static readonly string[] mySysOidTblIsPsdnPh10 = new string[] 
                                                                    {
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.122.2.*",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.122.3.*",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.123.2.*",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.123.3.*",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.124.2.*",
                                                                    "1.3.6.1.4.1.18334.1.1.1.2.1.124.3.*",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.122.2.*",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.122.3.*",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.123.2.*",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.123.3.*",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.124.2.*",
                                                                    "1.3.6.1.4.1.18334.1.2.1.2.1.124.3.*"
                                                                    };

        /// <summary>
        /// Keys are the names from MessageResourceTable and values are the loaded messages. The
        /// table is filled once in the static constructor and shared by every instance and
        /// subclass.
        /// </summary>
        private static System.Collections.Hashtable MessageResource = new System.Collections.Hashtable();

        /// <summary>
        /// Load message resources and build the list of MFP supporting VLAN
        /// </summary>
        static CAbstractMfpAccess()
        {
            // Static field initializers run before this constructor body, so MessageResourceTable
            // and MessageResource are both set up by the time this loop runs. Each name in
            // MessageResourceTable is loaded exactly once per application domain.
            foreach (string resourceName in MessageResourceTable)
            {
                // The indexer assignment overwrites instead of throwing, so a name listed twice in
                // MessageResourceTable just keeps the last value loaded. Whatever
                // GetResourceMessage returns is stored under the name, including null. If it
                // throws, the type initializer fails and the runtime reports a
                // TypeInitializationException on every later use of this class.
                MessageResource[resourceName] = CResourceUtility.GetResourceMessage(resourceName);
            }
            // This runs after the messages are loaded and only once, at type initialization.
            // Changes to the model tables after this point do not reach VLANSupportSysOIDTable.
            AddVLANSysOID_to_List();
        }

        #region Add SysOID VLAN

        /// <summary>
        /// Add SysOIDList To Current To List of MFP supporting VLAN
        /// </summary>
        /// <param name="current">Current List</param>
        /// <param name="newList">New List</param>
        /// <returns>List of new MFP supporting VLAN </returns>
        private static String[] AddVLANSysOID_toList(string[] current, string[] newList)
        {
            // Get Current Vlan SysOiD
            int iBegin = 0;
            if (current != null)
            {
                // A null current list counts as empty, so the new entries start at index 0.
                iBegin = current.Length;
            }

            // Get NewList
            int iNewList = 0;
            if (newList != null)
            {
                // An empty newList (length 0) still produces a fresh copy of current, not the same
                // array.
                iNewList = newList.Length;
            }
            else
            {
                // When newList is null, current is returned as is, which may itself be null. The
                // caller then assigns that same reference back, so the list stays unchanged.
                return current;
            }

            // Create New Vlan SysOiD
            string[] sys = new string[iBegin + iNewList];

            // Add to SysOid VLAN
            for (int i = 0; i < iNewList; ++i)
            {
                // New entries fill the tail of the array, starting right after the old ones. For
                // example, with 3 current entries and 2 new ones, sys has length 5 and the new
                // entries go to indices 3 and 4.
                sys[iBegin + i] = newList[i];
            }
            if (current != null)
            {
                // Add current SysOidVland
                for (int i = 0; i < iBegin; ++i)
                {
                    // The old entries are copied back into indices 0 to iBegin-1, so earlier
                    // tables keep their position. The result is always a new array, and neither
                    // input array is modified.
                    sys[i] = current[i];
                }
            }

            // The returned array's length is current.Length plus newList.Length. Nothing is
            // removed or merged, so duplicate entries survive.
            return sys;
        }

        #endregion


    }
}
