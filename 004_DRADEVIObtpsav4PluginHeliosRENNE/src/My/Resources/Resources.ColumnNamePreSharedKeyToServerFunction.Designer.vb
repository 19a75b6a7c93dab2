Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PreSharedKey() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PreSharedKey", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrimaryWinsServerIpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrimaryWinsServerIpAddress", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintColorJobLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintColorJobLimit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintEasyAuthEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintEasyAuthEnable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintEasyAuthentication_TimeOut() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintEasyAuthentication" & _ 
                        "_TimeOut", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintFunctionEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintFunctionEnable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintLimit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintLimitColor() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintLimitColor", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintLimitMonochrome() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintLimitMonochrome", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintReceiversName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintReceiversName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServiceEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServiceEnable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServiceName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServiceName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServicePlaceName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServicePlaceName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServicePrinterInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServicePrinterInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServicePrinterName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PrintServicePrinterName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PriorityJobChangeLock() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PriorityJobChangeLock", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ProductURL() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ProductURL", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ProgramFunctionByUser() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ProgramFunctionByUser", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Protocol() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Protocol", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerFileServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerFileServer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerMode", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerNdsContext() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerNdsContext", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerNdsTree() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerNdsTree", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerPassword() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerPassword", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerQueueScanRate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerQueueScanRate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerServerName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PServerServerName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PublicAccountStop() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PublicAccountStop", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PublicBoxLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PublicBoxLimit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PublicUser() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_PublicUser", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_QuickSend() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_QuickSend", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RawPort6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReceivePrintPermission() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReceivePrintPermission", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel01() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel01", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel02() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel02", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel03() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel03", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel04() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel04", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel05() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel05", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel06() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel06", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel07() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel07", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel08() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel08", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel09() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel09", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel10() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel10", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel11() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel11", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel12() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel12", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel13() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel13", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel14() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel14", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel15() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel15", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel16() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel16", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel17() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel17", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel18() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel18", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel19() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel19", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel20() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ReferLevel20", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RegAPPListIcon() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RegAPPListIcon", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RegAPPListName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_RegAPPListName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Resolution() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Resolution", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Result() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Result", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Sa() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Sa", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SavePowerKey() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SavePowerKey", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanFileNameSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanFileNameSetting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServiceEnable() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServiceEnable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServicePlaceName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServicePlaceName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServiceScannerInfo() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServiceScannerInfo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServiceScannerName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServiceScannerName", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServiceTimeOut() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanServiceTimeOut", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanToUSB() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScanToUSB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScrapTime() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ScrapTime", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Searchablepdf() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_Searchablepdf", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SearchablePdfFileNameCreate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SearchablePdfFileNameCre" & _ 
                        "ate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SecondaryWinsServerIpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SecondaryWinsServerIpAdd" & _ 
                        "ress", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SecurityLevel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SecurityLevel", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SecurityProtocol() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SecurityProtocol", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SelectLimitFunctionLogin() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SelectLimitFunctionLogin", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SendAddressLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SendAddressLimit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SenderInfoApportion() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SenderInfoApportion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SendOperatorLog() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SendOperatorLog", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SerialNumber() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_SerialNumber", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerAddress", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerDownLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerDownLimit", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerFunctionLimitAddressManualInput() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerFunctionLimitAddre" & _ 
                        "ssManualInput", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerFunctionLimitBox() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerFunctionLimitBox", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  ローカライズされた文字列を検索します (型 System.String)。
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerFunctionLimitCopy() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_HeliosRENNEVOPh21MRPlugin_ColumnName_ServerFunctionLimitCopy", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
