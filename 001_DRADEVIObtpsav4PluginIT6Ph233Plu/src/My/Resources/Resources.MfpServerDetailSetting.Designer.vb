Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    Partial Friend Module Resources
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 표시 방식.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrintEasyAuthentication_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpPrintE"& _ 
                        "asyAuthentication_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 상세 설정.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 운영 모드에 따라 목록에 표시되는 주소 정보의 검색 방법 (수동 입력) 을 설정합니다. FQDN 또는 IP 주소 입력.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlAddressManualInput_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlAddressManualInput_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 수동 입력.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlAddressManualInput_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlAddressManualInput_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 자동 로그인 기능이 있는 모드에서 설정된 정보가 사용되는 시간을 설정합니다. 현재 및 다음 설정 중 선택.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlADReusableTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlADReusableTime_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 로그인 조작 유효 시간.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlADReusableTime_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlADReusableTime_lblTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 5분 ~ 60분.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlADReusableTime_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlADReusableTime_txtData_lblSupplement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 인증 보류 - 아카이브 사용.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlAuthenticationCash_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlAuthenticationCash_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 보류된 작업 인증 정보를 보관할 수 있는 기능을 제한할 때 설정합니다. 선택 시, 인증 보류 - 보관 기능 사용이 &apos;무효&apos;로 고정됩니다..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlAuthenticationCash_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlAuthenticationCash_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 사용할 수 있음.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlBox_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlBox_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. Box에서 저장, 인쇄, 전송, 처리된  데이터를 사용할 수 있음.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlBox_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlBox_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 복사.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlCopy_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlCopy_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 허용.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlCopy_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlCopy_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 사용할 수 있음.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. Home 사용자가 자신의 주소를 스캔 저장 위치로 자동으로 설정할 수 있는 경우 설정합니다..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlEnableHomeAddress_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 팩스.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlFax_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlFax_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 팩스.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlFax_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlFax_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 사용할 수 있음.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlMobilePrint_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlMobilePrint_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 휴대폰 인쇄의 인쇄를 사용할 수 있습니다.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlMobilePrint_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlMobilePrint_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 사용자 정보 덮어쓰기.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlOverWriteUserInfo_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlOverWriteUserInfo_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 이 기능을 사용하지 않으면 사용자 정보를 덮어 쓸 때마다 연도를 30일로 업데이트합니다.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlOverWriteUserInfo_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlOverWriteUserInfo_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. PageScope  My Panel에서 인쇄. 포트 사용으로 인해 인쇄 설정을 설정합니다..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlPrint_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlPrint_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 출력.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlPrint_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlPrint_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 데이터 확인 표시 및 사용자 설정 데이터 처리 기능 사용.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlPrintSend_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlPrintSend_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 데이터 처리.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlPrintSend_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlPrintSend_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 스캔.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlScan_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlScan_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 스캔.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlScan_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlScan_lblTitle_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 사용할 수 있음.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlScanToUsb_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlScanToUsb_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 전송 형식이 USB 장치로 저장인 파일을 인증하는 기능을 사용하면 설정됩니다.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlScanToUsb_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlScanToUsb_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 서버 재접속 설정.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 기능마다 주기적으로 네트워크의 상태를 감시하는 것이 아니라, 네트워크 연결 실패를 검사한 후 재접속을 시도합니다.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblSubSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblSubSetting_Acs"& _ 
                        "", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 재접속 설정.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblTitle() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_lblTitle", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 주기적 감시.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_rdoInterval() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_rdoInterval", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 이벤트 발생 시.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_rdoNonInterval() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_rdoNonInterval", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 감시 방법, 감시 시간을 설정할 수 있습니다.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_txtItem_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlServerReconnectSetting_txtItem_lblSupplem"& _ 
                        "ent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. USB 장치 읽기.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlUsbRead_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlUsbRead_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. USB 장치에 데이터를 로드 기능을 사용할 수 있습니다.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlUsbRead_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlUsbRead_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 사용할 수 있음.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlWebBrowser_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlWebBrowser_chkData_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 제한된 사용자가 웹 브라우저을(를) 사용할 수 있습니다.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_grpSetting_ctlWebBrowser_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_grpSetting_ctlWebBrowser_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 세부사항.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlDetail_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlDetail_lblDetail", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 표시 방식.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerDetailSetting_pnlMode_pnlDispMode_lblMode() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "DetailSetting_pnlMode_pnlDispMode_lblMode", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 추가.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_MenuItem_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 수정.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_MenuItem_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 복제.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_MenuItem_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 삭제.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_MenuItem_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 일괄 변경.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_MenuItem_4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_MenuItem_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 기본 설정으로 되돌리기.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDefaultSetting_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlButton_btnDefaultSetting_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 설정 내용을 기본 설정으로 되돌리려면 클릭하십시오..
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDefaultSetting_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlButton_btnDefaultSetting_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 삭제.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlButton_btnDelete_Acs", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 삭제 버튼.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlButton_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 수정.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlButton_btnEdit_AcsD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. Action Groups 수정 버튼.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlButton_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlButton_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 목록.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlTitle_lblText() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlTitle_lblText", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 목록 (표준 설정).
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlTitle_lblTextDefault() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlTitle_lblTextDefault", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 활성화 설정.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlTitle_pnlList_pnlEnableSetting_grpEnableSetting() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlTitle_pnlList_pnlEnableSetting_grpEnableSetting", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 수동.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServerSetting_pnlTitle_pnlList_pnlEnableSetting_grpEnableSetting_lblAddressManualInput() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpServer"& _ 
                        "Setting_pnlTitle_pnlList_pnlEnableSetting_grpEnableSetting_lblAddressManualInpu"& _ 
                        "t", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 추가.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpTrackSe"& _ 
                        "tting_MenuItem_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 수정.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpTrackSe"& _ 
                        "tting_MenuItem_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 복제.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpTrackSe"& _ 
                        "tting_MenuItem_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  다음을 찾는 지역화된 문자열을 반환합니다. 삭제.
        '''</summary>
        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpTrackSetting_MenuItem_3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AuthSetting_MfpTrackSe"& _ 
                        "tting_MenuItem_3", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
