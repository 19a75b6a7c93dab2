Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_TrackAndServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_TrackAndServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_TrackPasswordOnly() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_TrackPasswordOnly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuth() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuth_Device() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuth_Device", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuth_Server() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuth_Server", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuth_ZusBK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuth_ZusBK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndExtServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndExtServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrack() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrack", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrack_Device() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrack_Device", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrack_Server() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrack_Server", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrack_ZusBK() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrack_ZusBK", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrackAndExtServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrackAndExtServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrackAndServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthModeSimple_UserAuthAndTrackAndServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthPasswordDisableMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthPasswordDisableMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthPasswordEnableMessage() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthPasswordEnableMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_ActiveDirectory() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_ActiveDirectory", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_Ldap() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_Ldap", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_Nds() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_Nds", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_NdsOverIpx() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_NdsOverIpx", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_NdsOverTcpip() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_NdsOverTcpip", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_Ntlm() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_Ntlm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_Ntlmv2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthServer_Ntlmv2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_Device() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_Device", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_DeviceAndExtServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_DeviceAndExtServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_DeviceAndServer() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_DeviceAndServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_Server() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_Server", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_ServerSP() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_AuthType_ServerSP", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_D1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_D1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_D2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_D2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_D3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_D3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_D4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_D4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_L6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_N() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BackDensity_N", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BanWriteCommunityPermission() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BanWriteCommunityPermission", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BinaryDivision_Unit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BinaryDivision_Unit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_Left() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_Left", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_LeftRight() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_LeftRight", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_Right() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_Right", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_Top() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_Top", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_TopBottom() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Bind_TopBottom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyBind() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyBind", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyBind_Left() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyBind_Left", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyBind_Right() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyBind_Right", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType_Book() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType_Book", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType_Divide() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType_Divide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType_FrontCover() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType_FrontCover", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType_FrontRearCover() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BookCopyType_FrontRearCover", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_AllAttribute() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_AllAttribute", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_Group() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_Group", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_GroupAndPrivate() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_GroupAndPrivate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_GroupAndPublic() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_GroupAndPublic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_Private() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_Private", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_PrivateAndPublic() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_PrivateAndPublic", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_Public() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxAttribute_Public", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxOperation_Delete() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxOperation_Delete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxOperation_Public() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxOperation_Public", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxType_BulletinBoard() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxType_BulletinBoard", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxType_Relay() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxType_Relay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxType_User() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BoxType_User", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_0() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M7() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M8() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M9() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_M9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P1() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P2() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P3() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P4() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P5() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P6() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P7() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P8() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P9() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Brightness_P9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_btnComplete_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_btnComplete_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_btnProcessStart_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_btnProcessStart_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_btnWriteStart_AcsD() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_btnWriteStart_AcsD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Button_LoadFromLocalFile() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Button_LoadFromLocalFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Button_WriteToLocalFile() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_Button_WriteToLocalFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BwLimit() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BwLimit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BwPrint() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_BwPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ByEnableBwPrint() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ByEnableBwPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ByEnableColorPrint() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ByEnableColorPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ByEnableColorSend() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ByEnableColorSend", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ByEnablePrintSend() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_ByEnablePrintSend", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_CallTime_10sec() As String
            Get
                Return ResourceManager.GetString("DRADEVIO_bt_psa_v4_Plugin_IT6Ph233Plugin_CallTime_10sec", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
