' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine (host interface library):
' the function kinds a device's management info loads and the load options.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
    Public Class CEnumDefine
        ''' <summary>
        ''' Function kinds. The plugins name the same kind under several names (the address
        ''' settings as Group, Address, EFAddress, FUNCTION_ADDRESS ...); each alias has the value of
        ''' its kind, so a load config found under one name is found under the others.
        ''' </summary>
        Public Enum EFunction
            DeviceInfo = 0
            Group = 1
            Paper = 2
            UserBox = 3
            Rate1 = 4
            Rate2 = 5
            PageControl = 6
            BulkCopy = 7
            BulkCopySource = 8
            BookMark = 9
            MarketArea = 10
            MakeOEMModel = 11
            DevicePermission = 12
            CopySettingEnvActionlist = 13
            WindowsNetwork = 14
            ESecurity = 15
            Setting = 16
            ' device information
            INFO = DeviceInfo
            ' address settings
            Address = Group
            EFAddress = Group
            eFunc_Address = Group
            FUNCTION_ADDRESS = Group
            EDIT_ADDRESS = Group
            ADDRESS_SETTING = Group
            ADDRESS_BOOK = Group
            AddressBook = Group
            EAddressBook = Group
            EFncAbr = Group
            EFncGAbr = Group
            EFncPKey = Group
            ' device admin settings
            Admin = Paper
            EFAdmin = Paper
            eFunc_DeviceAdmin = Paper
            FUNCTION_ADMIN = Paper
            EDIT_ADMIN = Paper
            ADMIN_SETTING = Paper
            AdminSetting = Paper
            LoadAdmin = Paper
            LoadDeviceAdminSetting = Paper
            ' authentication settings
            Auth = UserBox
            EFAuth = UserBox
            FUNCTION_AUTH = UserBox
            AUTH_SETTING = UserBox
            AUTHORIZE = UserBox
            FunctionRestrict = UserBox
        End Enum

        Public Enum ELoadOption
            NoLoad = 0
            FunctionOnly = 1
            Expand = 2
            DoReplace = 3
        End Enum
    End Class
End Namespace
