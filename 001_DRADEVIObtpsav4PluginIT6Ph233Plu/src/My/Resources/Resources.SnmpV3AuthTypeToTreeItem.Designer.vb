Option Strict On
Option Explicit On


Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SnmpV3AuthType_Md5() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SnmpV3AuthType_Md5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SnmpV3AuthType_Sha_1() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SnmpV3AuthType_Sha_1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SnmpV3Encryption_Aes128() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SnmpV3Encryption_Aes128", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SnmpV3Encryption_Des() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SnmpV3Encryption_Des", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_LongOrigin() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_LongOrigin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_MixedDiffWidth() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_MixedDiffWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_MixedOrigin() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_MixedOrigin", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_MixedSameWidth() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_MixedSameWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_None() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_None", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_Zfold() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SpacialOrigin_Zfold", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SsfcInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_SsfcInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComCharacterSizeLarge() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComCharacterSizeLarge", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComCharacterSizeSmall() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComCharacterSizeSmall", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorBlack() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorBlack", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorBlue() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorBlue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorCyan() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorCyan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorGreen() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorGreen", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorMagenta() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorMagenta", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorRed() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorRed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorYellow() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComColorYellow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComHorizontalDirectionBottom() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComHorizontalDirectionBottom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComHorizontalDirectionLeft() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComHorizontalDirectionLeft", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComHorizontalDirectionNone() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComHorizontalDirectionNone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComHorizontalDirectionRight() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComHorizontalDirectionRight", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionCenterBottom() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionCenterBottom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionCenterCenter() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionCenterCenter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionCenterTop() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionCenterTop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionLeftBottom() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionLeftBottom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionLeftCenter() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionLeftCenter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionLeftTop() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionLeftTop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionRightBottom() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionRightBottom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionRightCenter() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionRightCenter", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionRightTop() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComPositionRightTop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp1() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp2() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp3() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp4() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp5() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp6() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp7() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp8() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComStampTypeStamp8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComVerticalDirectionNone() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComVerticalDirectionNone", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComVerticalDirectionTop() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampComVerticalDirectionTop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampOnly1stPage_False() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampOnly1stPage_False", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampOnly1stPage_True() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampOnly1stPage_True", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampTypeSelectFixedStamp() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampTypeSelectFixedStamp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampTypeSelectUserStamp() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StampTypeSelectUserStamp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StartRunning() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_StartRunning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Stop() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Stop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_tabAu102_lblDataCountAu102() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_tabAu102_lblDataCountAu102", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_tabAu102_lstLoadResultAu102_clmNumber() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_tabAu102_lstLoadResultAu102_clmNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_tabAu102_lstLoadResultAu102_clmResult() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_tabAu102_lstLoadResultAu102_clmResult", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TextColumn_BoxName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TextColumn_BoxName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ToolTipDefault_CheckBox() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ToolTipDefault_CheckBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ToolTipDefault_CheckBox_2() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ToolTipDefault_CheckBox_2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ToolTipDefault_ComboBox() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ToolTipDefault_ComboBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ToolTipDefault_TextBox() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ToolTipDefault_TextBox", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TotalLimit() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TotalLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AddressInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AddressInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AddressSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AddressSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AdminSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AdminSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AndroidPanel() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AndroidPanel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppKeySetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppKeySetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppleTalk() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppleTalk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppleTalkSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppleTalkSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppList() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppName() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AppName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthDeviceInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthDeviceInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthenticationCash() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthenticationCash", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthLdapServerSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthLdapServerSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthModeServer() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthModeServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthModeServerSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthModeServerSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_AuthSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_Bonjour() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_Bonjour", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_Box_Setting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_Box_Setting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_BoxInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_BoxInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_BoxList() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_BoxList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_CounterInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_CounterInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_DeviceInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_DeviceInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_DeviceManageInfo() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_DeviceManageInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_DistributedScan() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_DistributedScan", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_Dns() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_Dns", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EMailPop() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EMailPop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EmailPopSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EmailPopSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EMailSmtp() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EMailSmtp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EmailSmtpSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EmailSmtpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EmailSnmpSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_EmailSnmpSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_ExtServerSetting() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_ExtServerSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxMultiLine() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxMultiLine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxMultiLine2() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxMultiLine2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxMultiLine3() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxMultiLine3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxMultiLine4() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxMultiLine4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxRoot() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxRoot", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxSendAuth() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_FaxSendAuth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_Ftp() As String
            Get
                Return Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.My.Resources.Resources.ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_TreeItem_Ftp", resourceCulture)
            End Get
        End Property

    End Module
End Namespace
