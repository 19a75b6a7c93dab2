Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecDiffieHellmanGroup_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecDiffieHellmanGroup_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecDiffieHellmanGroup_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecDiffieHellmanGroup_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEffectiveTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEffectiveTime_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEffectiveTime_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEffectiveTime_lblTitle_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEffectiveTime_txtData_lblSupplement() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEffectiveTime_txtData_lblSupplement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEnable_chkData_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEnable_chkData_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEnable_chkData_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEnable_chkData_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEnable_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecEnable_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnAdd_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnAdd_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnAdd_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnAdd_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnClear_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnClear_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnClear_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnClear_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_lblCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecIke_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnAdd_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnAdd_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnAdd_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnAdd_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnClear_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnClear_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnClear_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnClear_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnClear_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnClear_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_lblCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPfs_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnClear_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnClear_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnClear_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnClear_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecPolicy_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnClear_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnClear_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnClear_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnClear_Acs_ToolTip" & _
                        "", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecProtocolAssign_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnAdd_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnAdd_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnAdd_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnAdd_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnClear_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnClear_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnClear_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnClear_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnDelete_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnDelete_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnDelete_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnDelete_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnEdit_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnEdit_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnEdit_AcsD_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_btnEdit_AcsD_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_lblCount() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_lblCount", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecSa_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecScrapTime_lblDetail() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecScrapTime_lblDetail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_MfpIpSecSetting_pnlDetail_grpSetting_ctlIpsecScrapTime_lblTitle_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_MdiChild_AdminSetting_Network_M" & _
                        "fpIpSecSetting_pnlDetail_grpSetting_ctlIpsecScrapTime_lblTitle_Acs", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
