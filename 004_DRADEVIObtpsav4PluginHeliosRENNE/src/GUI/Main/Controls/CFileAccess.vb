' Fills a shared-settings object for each of three import libraries (v2 and v3 file import, v4
' LDAP import) from the parent form and parameter info given to the constructor. Each private
' setCommonSetting overload is chosen by the CCommonSetting type passed and copies the same form,
' message box title, help path and Japanese-user flag. The LDAP overload also supplies a registry
' hive and path.
Imports DRADEVIO.bt.psa.v2.Library.FileImportLib
Imports DRADEVIO.bt.psa.v3.Library.FileImportLibV32
Imports DRADEVIO.bt.psa.v4.Library.FileImportLibV40

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess

        ''' <summary>
        ''' Set once in the constructor and read by every setCommonSetting overload, so it must be
        ''' non-null before any overload runs.
        ''' </summary>
        Private myParentForm As FDeviceView
        Private myParameterInfo As CParameterInfo

#Region "定数"

        ''' <summary>
        ''' These registry values are read by the LDAP overload.
        ''' </summary>
        Private Const LDAP_REGISTRY_HKEY_PLACE As Global.DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ERegistryHKEYPlace = Global.DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Constant.Fixed.ERegistryHKEYPlace.LOCAL_MACHINE
        Private Const LDAP_REGISTRY_PATH As String = "\SOFTWARE\DRADEVIO\PSDAV4\CORE"
        Private Const SMIME_MAX_SIZE As Double = 8192                                ''S/MIMEファイルの上限設定
#End Region

        Private myDevDate As String = ""


        Public Sub New(ByVal _ParentForm As FDeviceView, ByVal _ParameterInfo As CParameterInfo, ByVal _devDate As String)
            myParentForm = _ParentForm
            myParameterInfo = _ParameterInfo
            myDevDate = _devDate
        End Sub

        ''' <summary>
        ''' The v2 and v3 overloads do the same work.
        ''' </summary>
        Private Overloads Sub setCommonSetting(ByVal objCommonSetting As Global.DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.Info.Parameter.CCommonSetting, ByVal blnZenkaku As Boolean)
            objCommonSetting.ParentForm = myParentForm                     '' 親フォームの指定
            objCommonSetting.MessageBoxTitle = myParameterInfo.MessageBoxTitle                    '' メッセージボックスのタイトル　の指定
            ' A help folder of "C:\Help" gives "C:\Help\AdminToolHelp.chm".
            objCommonSetting.HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm" '' ヘルプファイルのパスの指定
            objCommonSetting.IsJapan = blnZenkaku                           '' 自動判断：使用者が日本人
        End Sub


        Private Overloads Sub setCommonSetting(ByVal objCommonSetting As Global.DRADEVIO.bt.psa.v3.Library.FileImportLibV32.Data.Info.Parameter.CCommonSetting, ByVal blnZenkaku As Boolean)
            objCommonSetting.ParentForm = myParentForm                     '' 親フォームの指定
            objCommonSetting.MessageBoxTitle = myParameterInfo.MessageBoxTitle                    '' メッセージボックスのタイトル　の指定
            objCommonSetting.HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm" '' ヘルプファイルのパスの指定
            objCommonSetting.IsJapan = blnZenkaku                           '' 自動判断：使用者が日本人
        End Sub

        Private Overloads Sub setCommonSetting(ByVal objCommonSetting As Global.DRADEVIO.bt.psa.v4.Library.LDAPImportLibV40.Data.Info.Parameter.CCommonSetting, ByVal blnZenkaku As Boolean)
            objCommonSetting.ParentForm = myParentForm                     '' 親フォームの指定
            objCommonSetting.MessageBoxTitle = myParameterInfo.MessageBoxTitle                    '' メッセージボックスのタイトル　の指定
            objCommonSetting.HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm" '' ヘルプファイルのパスの指定
            objCommonSetting.RegistryHKEYPlace = LDAP_REGISTRY_HKEY_PLACE       '' レジストリーのHKEY
            ' This strips the leading backslash. The path is 30 characters long, so Substring(30 -
            ' 29, 29) = Substring(1, 29) gives "SOFTWARE\DRADEVIO\PSDAV4\CORE", a path relative to
            ' the hive.
            objCommonSetting.RegistryPath = LDAP_REGISTRY_PATH.Substring(LDAP_REGISTRY_PATH.Length - (LDAP_REGISTRY_PATH.Length - 1), LDAP_REGISTRY_PATH.Length - 1)

            objCommonSetting.IsJapan = blnZenkaku                           '' 自動判断：使用者が日本人

        End Sub

    End Class
End Namespace
