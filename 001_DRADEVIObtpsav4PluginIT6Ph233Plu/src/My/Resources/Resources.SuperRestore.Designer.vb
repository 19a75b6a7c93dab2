Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblFailsMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blFailsMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblFailsMessage_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blFailsMessage_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblFunctionName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blFunctionName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblFunctionName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blFunctionName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblFunctionNameLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blFunctionNameLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblFunctionNameLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blFunctionNameLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blGroup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblGroup_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blGroup_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblGroupLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blGroupLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblGroupLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blGroupLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblMfpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blMfpAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblMfpAddress_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blMfpAddress_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblMfpAddressLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blMfpAddressLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblMfpAddressLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blMfpAddressLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblOperatorName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blOperatorName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblOperatorName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blOperatorName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblOperatorNameLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blOperatorNameLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblOperatorNameLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blOperatorNameLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblRegistname() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blRegistname", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblRegistname_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blRegistname_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblRegistnameLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blRegistnameLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblRegistnameLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blRegistnameLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblSuccessMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blSuccessMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_lblSuccessMessage_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreCompletePanel_l"& _ 
                        "blSuccessMessage_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_grpSelectProcess() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_g"& _ 
                        "rpSelectProcess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_grpSelectProcess_rdoDoSuperRestore_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_g"& _ 
                        "rpSelectProcess_rdoDoSuperRestore_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_grpSelectProcess_rdoDoSuperRestore_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_g"& _ 
                        "rpSelectProcess_rdoDoSuperRestore_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_grpSelectProcess_rdoWontSuperRestore_Acs() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_g"& _ 
                        "rpSelectProcess_rdoWontSuperRestore_Acs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_grpSelectProcess_rdoWontSuperRestore_Acs_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_g"& _ 
                        "rpSelectProcess_rdoWontSuperRestore_Acs_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblBackupDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blBackupDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblBackupDate_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blBackupDate_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblBackupDateLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blBackupDateLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblBackupDateLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blBackupDateLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblFunctionName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blFunctionName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblFunctionName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blFunctionName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblFunctionNameLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blFunctionNameLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblFunctionNameLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blFunctionNameLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blGroup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblGroup_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blGroup_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblGroupLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blGroupLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblGroupLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blGroupLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblMfpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blMfpAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblMfpAddress_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blMfpAddress_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblMfpAddressLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blMfpAddressLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblMfpAddressLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blMfpAddressLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblOperatorName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blOperatorName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblOperatorName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blOperatorName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblOperatorNameLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blOperatorNameLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblOperatorNameLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blOperatorNameLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblRegistname() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blRegistname", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblRegistname_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blRegistname_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblRegistnameLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blRegistnameLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_lblRegistnameLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreConfirmPanel_l"& _ 
                        "blRegistnameLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblBackupDate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblB"& _ 
                        "ackupDate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblBackupDate_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblB"& _ 
                        "ackupDate_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblBackupDateLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblB"& _ 
                        "ackupDateLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblBackupDateLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblB"& _ 
                        "ackupDateLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblFunctionName() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblF"& _ 
                        "unctionName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblFunctionName_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblF"& _ 
                        "unctionName_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblFunctionNameLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblF"& _ 
                        "unctionNameLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblFunctionNameLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblF"& _ 
                        "unctionNameLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblGroup() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblG"& _ 
                        "roup", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblGroup_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblG"& _ 
                        "roup_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblGroupLabel() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblG"& _ 
                        "roupLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblGroupLabel_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblG"& _ 
                        "roupLabel_ToolTip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblMfpAddress() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblM"& _ 
                        "fpAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblMfpAddress_ToolTip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_GUI_Main_SuperRestore_SuperRestoreStartPanel_lblM"& _ 
                        "fpAddress_ToolTip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
