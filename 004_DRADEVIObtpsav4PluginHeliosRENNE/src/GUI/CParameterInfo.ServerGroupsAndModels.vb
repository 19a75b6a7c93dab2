' Supplies display text, refresh hooks and yes/no checks for the settings tree and its list views.
' The refresh methods look up a child view already stored in myAbstractMfpView by its tree-item
' index and tell it to reload or re-enable its controls; a view that has not been created yet is
' skipped, except in the IPv6 filtering update. The formatter functions turn authentication
' server, server-group, card-server and mail entries into strings for list columns, and return an
' empty string for a slot with no entry. Other predicates decide from authentication modes, fax
' line settings and device features whether related settings apply. Two shared lookups classify a
' device by trimming the last component of its system OID and binary-searching a fixed string
' table. GetAppOption builds the path of an options XML file under the user's local application
' data folder, creating folders along the way.
Option Strict Off
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Namespace GUI
    Partial Public Class CParameterInfo

#Region "Constant"

        ''' <summary>
        ''' Keys into myAbstractMfpView for the distributed scan and DPWS extension views. The
        ''' update methods below cast whatever is stored under each key to one concrete view type,
        ''' so a key must stay paired with its view class or the CType calls fail at run time.
        ''' </summary>
        Public Const TreeItem_DistributedScan As Integer = 61
        Public Const TreeItem_DpwsExtension As Integer = 62

#End Region

#Region "属性"

        Private Enum NodeType
            Normal = 0
            Edited = 1
            OnError = 2
        End Enum

        ''' <summary>
        ''' Save時の既存エントリデータの状態
        ''' </summary>
        Public Enum DataExistStatus
            ExistEntryData = 0
            NoEntryData = 1
        End Enum

        ''' <summary>
        ''' Save時の新規エントリデータの状態
        ''' </summary>
        Public Enum DataEmptyStatus
            Normal = 0
            LimitOver = 1
        End Enum

        ''' <summary>
        ''' 短縮＆プログラムキーの定数チェック
        ''' </summary>
        Public Enum AbbrType
            SpeedDial = 0
            ProgramKey = 1
        End Enum

#End Region

#Region "メッセージ表示リソース"

#End Region


#Region "Manager Setting"


        ''' <summary>
        ''' Pushes objDeviceAdminSetting into both IPv6 filtering views, the admission view first
        ''' and then the rejection view. Unlike the neighbouring update methods there is no Nothing
        ''' check, so both views must already be stored in myAbstractMfpView before this is called.
        ''' A missing view raises a null reference, and a view of another type under either key
        ''' fails the cast.
        ''' </summary>
        Public Sub UpDateIpv6filteringTree( _
  ByVal objDeviceAdminSetting As CDeviceAdminSetting)

            Dim objAdmissionView As MdiChild.AdminSetting.Network.IPFiltering.MfpIPv6AdmissionSetting
            Dim objRejectionView As MdiChild.AdminSetting.Network.IPFiltering.MfpIPv6RejectionSetting

            objAdmissionView = CType(myAbstractMfpView(TreeItem_Ipv6FilterAdmission), MdiChild.AdminSetting.Network.IPFiltering.MfpIPv6AdmissionSetting)
            ' ResetObjectToGUI runs before ReviewSubItem, so the sub-item review works on the
            ' values just loaded from the setting object and not on what the view showed before.
            objAdmissionView.ResetObjectToGUI(objDeviceAdminSetting)
            objAdmissionView.ReviewSubItem()

            objRejectionView = CType(myAbstractMfpView(TreeItem_Ipv6FilterRejection), MdiChild.AdminSetting.Network.IPFiltering.MfpIPv6RejectionSetting)
            objRejectionView.ResetObjectToGUI(objDeviceAdminSetting)
            objRejectionView.ReviewSubItem()
        End Sub

        Public Sub UpDateDistributedScanSettingTree(ByVal objDeviceAdminSetting As CDeviceAdminSetting)
            Dim objRegisterFolder As MdiChild.AdminSetting.Network.MfpDistributedScanSetting
            ' The view exists only once it has been created and stored, so this guard lets callers
            ' run the update at any time. When the node has never been built the call does
            ' nothing, and the view will pick up current state when it is created.
            If Me.myAbstractMfpView(TreeItem_DistributedScan) IsNot Nothing Then
                objRegisterFolder = CType(Me.myAbstractMfpView(TreeItem_DistributedScan), MdiChild.AdminSetting.Network.MfpDistributedScanSetting)
                objRegisterFolder.SetControlEnable()
            End If
        End Sub

        Public Sub UpDateDpwsExtensionSettingTree(ByVal objDeviceAdminSetting As CDeviceAdminSetting)
            Dim objRegisterFolder As MdiChild.AdminSetting.Network.MfpDpwsExtensionSetting
            ' Same existence guard as the distributed scan update. SetControlEnable runs only on a
            ' DPWS extension view that has already been built.
            If Me.myAbstractMfpView(TreeItem_DpwsExtension) IsNot Nothing Then
                objRegisterFolder = CType(Me.myAbstractMfpView(TreeItem_DpwsExtension), MdiChild.AdminSetting.Network.MfpDpwsExtensionSetting)
                objRegisterFolder.SetControlEnable()
            End If
        End Sub

        ''' <summary>外部認証サーバの設定ツリーの更新</summary>
        ''' <remarks>AuthSetting.MfpAuthLdapServerSettingのRefresh2Tempを実行する必要あり(ツリーをクリックしたと同等の状態にする必要あり)</remarks>
        Public Sub UpDateAuthLdapServerSettingTree()
            Dim objRegisterFolder As MdiChild.AuthSetting.MfpAuthLdapServerSetting
            ' The guard lets callers ask for a refresh even when the LDAP server node was never
            ' opened. In that case nothing is reloaded, and Refresh2Temp runs only on an existing
            ' view.
            If Me.myAbstractMfpView(TreeItem_AuthLdapServerSetting) IsNot Nothing Then
                objRegisterFolder = CType(Me.myAbstractMfpView(TreeItem_AuthLdapServerSetting), MdiChild.AuthSetting.MfpAuthLdapServerSetting)
                objRegisterFolder.Refresh2Temp()
            End If
        End Sub
        ''' <summary>外部認証サーバの設定ツリーのEnable/Disable設定</summary>
        Public Sub SetEnabledAuthLdapServerSettingTree()
            Dim objRegisterFolder As MdiChild.AuthSetting.MfpAuthLdapServerSetting
            ' Uses the same index and guard as UpDateAuthLdapServerSettingTree, but calls
            ' SetEnabled instead of Refresh2Temp on the existing view.
            If Me.myAbstractMfpView(TreeItem_AuthLdapServerSetting) IsNot Nothing Then
                objRegisterFolder = CType(Me.myAbstractMfpView(TreeItem_AuthLdapServerSetting), MdiChild.AuthSetting.MfpAuthLdapServerSetting)
                objRegisterFolder.SetEnabled()
            End If
        End Sub

#End Region

#Region "Auth Setting"

        Public Sub UpDatePrintEasyAuthentication()
            Dim objRegisterFolder As MdiChild.AuthSetting.MfpPrintEasyAuthentication
            ' Refresh2Temp is called only when the PrintEasy authentication view has been created.
            ' Otherwise the call is a no-op.
            If Me.myAbstractMfpView(TreeItem_PrintEasyAuthentication) IsNot Nothing Then
                objRegisterFolder = CType(Me.myAbstractMfpView(TreeItem_PrintEasyAuthentication), MdiChild.AuthSetting.MfpPrintEasyAuthentication)
                objRegisterFolder.Refresh2Temp()
            End If
        End Sub
        ''' <summary>PrintEasyAuthentication設定ツリーのEnable/Disable設定</summary>
        Public Sub SetEnabledPrintEasyAuthentication()
            Dim objRegisterFolder As MdiChild.AuthSetting.MfpPrintEasyAuthentication
            ' Same guard as UpDatePrintEasyAuthentication, but this one calls SetEnabled on the
            ' existing view.
            If Me.myAbstractMfpView(TreeItem_PrintEasyAuthentication) IsNot Nothing Then
                objRegisterFolder = CType(Me.myAbstractMfpView(TreeItem_PrintEasyAuthentication), MdiChild.AuthSetting.MfpPrintEasyAuthentication)
                objRegisterFolder.SetEnabled()
            End If
        End Sub


#End Region

#Region "認証ツリーグループ化処理"
        ''' <summary>
        ''' ドメイン／サーバー保存欄名称を取得する処理
        ''' </summary>
        ''' <param name="objAuthenticationServerInfo"></param>
        Public Function GetDomainName(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo) As String
            ' For an entry, the column text depends on the server type. Active Directory gives its
            ' domain, LDAP gives the server address, and both NTLM versions give the same NTLM
            ' domain field. Any other type, or a slot with no entry, yields an empty string, and
            ' only the sub-info object matching the type is read.
            If objAuthenticationServerInfo.IsEntry() Then
                Select Case objAuthenticationServerInfo.WhatIsMyServerType
                    Case DataObjectV719.Device.Common.CEnumDefine.AuthServerType.ActiveDirectory
                        Return objAuthenticationServerInfo.ActiveDirectoryInfo.ActiveDirectoryDomain
                    Case DataObjectV719.Device.Common.CEnumDefine.AuthServerType.Ldap
                        Return objAuthenticationServerInfo.LdapServerInfo.ServerAddress
                    Case DataObjectV719.Device.Common.CEnumDefine.AuthServerType.NtlmV1
                        Return objAuthenticationServerInfo.NtlmInfo.NtlmDomain
                    Case DataObjectV719.Device.Common.CEnumDefine.AuthServerType.NtlmV2
                        Return objAuthenticationServerInfo.NtlmInfo.NtlmDomain
                    Case Else
                        Return ("")
                End Select
            Else
                Return ("")
            End If
        End Function


        ''' <summary>
        ''' サーバー名称保存欄名称を取得する処理
        ''' </summary>
        ''' <param name="objAuthenticationServerInfo"></param>
        Public Function GetServerName(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo) As String
            ' Empty slots return an empty string, so a list can show every slot without testing
            ' IsEntry itself.
            If objAuthenticationServerInfo.IsEntry() Then
                Return objAuthenticationServerInfo.ServerName
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' サーバーグループ情報名称を取得する
        ''' </summary>
        ''' <param name="objAuthenticationServerInfo"></param>
        Public Function GetServerGroupInfoName(ByVal objAuthenticationServerInfo As CServerGroupInfo) As String
            ' The parameter is a CServerGroupInfo despite its name. Its group name is returned for
            ' entries and an empty string for empty slots.
            If objAuthenticationServerInfo.IsEntry() Then
                Return objAuthenticationServerInfo.ServerGroupName
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' サーバーグループ情報接続設定を取得する
        ''' </summary>
        ''' <param name="objAuthenticationServerInfo"></param>
        Public Function GetServerGroupInfoConnectSetting(ByVal objAuthenticationServerInfo As CServerGroupInfo) As String
            If objAuthenticationServerInfo.IsEntry() Then
                ' Equals is an exact, case-sensitive match on the stored value. Any value other
                ' than RoundRobinEnable, including a differently cased one, gets the Disable
                ' caption, and a Nothing value would throw. Both captions are resource texts of
                ' the server-group edit dialog's radio buttons, passed through CTitle.GetItemName.
                If objAuthenticationServerInfo.ServerGroupConnectSetting.Equals("RoundRobinEnable") Then
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditServerGroup.rdoRoundRobinEnable", "", ""))
                Else
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditServerGroup.rdoRoundRobinDisable", "", ""))
                End If
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' 暗証番号認証用サーバーグループ名称を取得する
        ''' </summary>
        ''' <param name="objIccServerGroupInfo"></param>
        Public Function GetServerGroupName(ByVal objIccServerGroupInfo As CIccServerGroupInfo) As String
            ' Same empty-slot rule as the other getters: an IC card server group with no entry
            ' gives an empty string.
            If objIccServerGroupInfo.IsEntry() Then
                Return objIccServerGroupInfo.ServerGroupName
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' 暗証番号認証用サーバーグループ接続設定を取得する
        ''' </summary>
        ''' <param name="objIccServerGroupInfo"></param>
        Public Function GetServerGroupConnectSetting(ByVal objIccServerGroupInfo As CIccServerGroupInfo) As String
            If objIccServerGroupInfo.IsEntry() Then
                ' Same exact-match rule as GetServerGroupInfoConnectSetting, but it reads captions
                ' from the IC card server-group dialog. Anything but RoundRobinEnable shows the
                ' Disable caption.
                If objIccServerGroupInfo.ServerGroupConnectSetting.Equals("RoundRobinEnable") Then
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditIccServerGroup.rdoRoundRobinEnable", "", ""))
                Else
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditIccServerGroup.rdoRoundRobinDisable", "", ""))
                End If
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' 暗証番号認証用サーバー種別を取得する
        ''' </summary>
        ''' <param name="objIccServerGroupServerInfo"></param>
        Public Function GetServerKind(ByVal objIccServerGroupServerInfo As CIccServerGroupServerInfo) As String
            If objIccServerGroupServerInfo.IsEntry() Then
                ' Only the exact value Other selects the Other caption. Every other stored kind,
                ' whatever its text, is shown with the Windows server caption, and a Nothing kind
                ' would throw.
                If objIccServerGroupServerInfo.ServerKind.Equals("Other") Then
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditIccServerGroupServer.grpServerKind.rdoOther", "", ""))
                Else
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditIccServerGroupServer.grpServerKind.rdoWinServer", "", ""))
                End If
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' 簡単ログイン用サーバーグループ名称を取得する
        ''' </summary>
        ''' <param name="objSimpleServerGroupInfo"></param>
        Public Function GetSimpleServerGroupName(ByVal objSimpleServerGroupInfo As CSimpleServerGroupInfo) As String
            ' Returns the simple-login server group name for an entry and an empty string for an
            ' empty slot.
            If objSimpleServerGroupInfo.IsEntry() Then
                Return objSimpleServerGroupInfo.ServerGroupName
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' 暗証番号認証用サーバーアドレスを取得する
        ''' </summary>
        ''' <param name="objIccServerGroupServerInfo"></param>
        Public Function GetServerAddress(ByVal objIccServerGroupServerInfo As CIccServerGroupServerInfo) As String
            ' Overload for IC card server entries. The simple-login overload below has the same
            ' shape but takes a different parameter type.
            If objIccServerGroupServerInfo.IsEntry() Then
                Return objIccServerGroupServerInfo.ServerAddress
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' 簡単ログイン用サーバーグループ接続設定を取得する
        ''' </summary>
        ''' <param name="objSimpleServerGroupInfo"></param>
        Public Function GetSimpleServerGroupConnectSetting(ByVal objSimpleServerGroupInfo As CSimpleServerGroupInfo) As String
            If objSimpleServerGroupInfo.IsEntry() Then
                ' Same exact-match rule as the other connect-setting getters, with captions from
                ' the simple-login server-group dialog.
                If objSimpleServerGroupInfo.ServerGroupConnectSetting.Equals("RoundRobinEnable") Then
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditSimpleServerGroup.rdoRoundRobinEnable", "", ""))
                Else
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditSimpleServerGroup.rdoRoundRobinDisable", "", ""))
                End If
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' 簡単ログイン用サーバー種別を取得する
        ''' </summary>
        ''' <param name="objSimpleServerGroupServerInfo"></param>
        Public Function GetServerKind(ByVal objSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo) As String
            If objSimpleServerGroupServerInfo.IsEntry() Then
                ' Overload of GetServerKind for simple-login servers. The choice is again exact
                ' Other versus everything else, with captions from the simple-login server dialog.
                If objSimpleServerGroupServerInfo.ServerKind.Equals("Other") Then
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditSimpleServerGroupServer.grpServerKind.rdoOther", "", ""))
                Else
                    Return UserComponent.CTitle.GetItemName(Library.CResource.GetResource("GUI.Setting.Authentication.AuthServer.FEditSimpleServerGroupServer.grpServerKind.rdoWinServer", "", ""))
                End If
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' 簡単ログイン用サーバーアドレスを取得する
        ''' </summary>
        ''' <param name="objSimpleServerGroupServerInfo"></param>
        Public Function GetServerAddress(ByVal objSimpleServerGroupServerInfo As CSimpleServerGroupServerInfo) As String
            ' Empty slots give an empty string, and entries give the stored address unchanged.
            If objSimpleServerGroupServerInfo.IsEntry() Then
                Return objSimpleServerGroupServerInfo.ServerAddress
            Else
                Return ("")
            End If
        End Function

        ''' <summary>
        ''' サーバー種別を表示用にテキスト変換する処理
        ''' </summary>
        ''' <param name="objAuthenticationServerInfo"></param>
        Public Function GetServerTypeName(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo) As String
            ' Gated on IsExist, while the other getters use IsEntry. The four server types map to
            ' positions 0 to 3 of myServerType, so that array must hold at least four captions in
            ' the order Active Directory, LDAP, NTLMv1, NTLMv2. Unknown types fall through to an
            ' empty string.
            If objAuthenticationServerInfo.IsExist Then
                Select Case objAuthenticationServerInfo.WhatIsMyServerType
                    Case DataObjectV719.Device.Common.CEnumDefine.AuthServerType.ActiveDirectory
                        Return (myServerType(0))
                    Case DataObjectV719.Device.Common.CEnumDefine.AuthServerType.Ldap
                        Return (myServerType(1))
                    Case DataObjectV719.Device.Common.CEnumDefine.AuthServerType.NtlmV1
                        Return (myServerType(2))
                    Case DataObjectV719.Device.Common.CEnumDefine.AuthServerType.NtlmV2
                        Return (myServerType(3))
                    Case Else
                        Return ("")
                End Select
            End If

            ' Reached when IsExist is False, so a non-existing server shows no type text.
            Return ("")
        End Function


        ''' <summary>
        ''' メール設定・受信時のSslタイプを表示用にテキスト変換する処理
        ''' </summary>
        ''' <param name="strSslType">読み込み対象</param>
        Public Function GetMailReceiveSmtpSslTypeName(ByVal strSslType As String) As String
            ' Maps the three stored SSL modes to their display captions. Any other value,
            ' including Nothing (which Visual Basic string comparison treats as empty), gives an
            ' empty string.
            Select Case strSslType
                Case "Off"
                    Return (myMailReceiveSmtp_SslTypeOff)
                Case "SslOnly"
                    Return (myMailReceiveSmtp_SslTypeSslOnly)
                Case "SslBoth"
                    Return (myMailReceiveSmtp_SslTypeSslBoth)
                Case Else
                    Return ("")
            End Select
        End Function


        ''' <summary>
        ''' メニューのタイプの判定を行うメソッド
        ''' </summary>
        ''' <param name="objAuthDeviceSetting">Deviceの認証設定情報</param>
        Public Function DoServerSetting(ByVal objAuthDeviceSetting As DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting) As Boolean
            ' True for None and CardAuth, and False for BiometricAuth and for any method not
            ' listed. So an unrecognised method string hides the server setting just like
            ' biometric authentication does.
            Select Case objAuthDeviceSetting.DeviceAuthMethod
                Case "None"
                    Return True
                Case "BiometricAuth"
                    Return False

                Case "CardAuth"
                    Return True
                Case Else
                    Return False
            End Select
        End Function

#End Region

#Region "プロパティ"
        ''' <summary>禁止に関するメッセージ　取得</summary>
        Public ReadOnly Property Prohibition() As String
            Get
                Return myProhibition
            End Get
        End Property
        ''' <summary>エントリー可能制限数に関するメッセージ　取得</summary>
        Public ReadOnly Property LimitsMessage() As String
            Get
                Return myLimitsMessage
            End Get
        End Property
        ''' <summary>エントリー可能数に関する注意事項　取得</summary>
        Public ReadOnly Property NotLimitsMessage() As String
            Get
                Return myNotLimitsMessage
            End Get
        End Property


#End Region

#Region "IsSupportPrefixSuffix"
        Public Function IsSupportPrefixSuffix(ByVal objDeviceInfo As DataObjectV719.CDevice) As Boolean
            Try
                ' The And operator evaluates both property chains. Any exception from a missing
                ' object along either chain is caught and turned into False, so the result is True
                ' only when prefix/suffix is flagged and the HDD option reports installed.
                Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix And objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
            Catch
                Return False
            End Try
        End Function
#End Region
#Region "IsMinervaDevice"
        Public Shared Function IsMinervaDevice(ByVal sSysOid As String) As Boolean
            Dim sTempOID As String = ""
            Dim iLoop As Integer
            ' sSysOid must not be Nothing, because Split is called on it directly.
            Dim sSysOidSplit As String() = sSysOid.Split(CType(".", Char))

            If sSysOidSplit.Length < 3 Then
                Return True
            End If

            For iLoop = 0 To sSysOidSplit.Length - 2
                If sTempOID = "" Then
                    sTempOID = sTempOID & sSysOidSplit(iLoop)
                Else
                    sTempOID = sTempOID & "." & sSysOidSplit(iLoop)
                End If
            Next iLoop

            ' Sys_BSearch returns a non-negative index on a hit and -1 on a miss or an empty key.
            If Sys_BSearch(sTempOID) = -1 Then
                Return False
            End If

            Return True
        End Function
        ''' <summary>
        ''' Lookup table for IsMinervaDevice, compared against the trimmed OID. Sys_BSearch sorts
        ''' this shared array in place on every call, so the order written here is not relied upon,
        ''' and new entries can be added anywhere in the list.
        ''' </summary>
        Private Shared mySysOidTblIsMinerva() As String = _
                New String() {"1.3.6.1.4.1.18334.1.1.1.2.1.79.2", _
                              "1.3.6.1.4.1.18334.1.1.1.2.1.79.3", _
                              "1.3.6.1.4.1.18334.1.1.1.2.1.80.2", _
                              "1.3.6.1.4.1.18334.1.1.1.2.1.80.3", _
                              "1.3.6.1.4.1.18334.1.1.1.2.1.101.2", _
                              "1.3.6.1.4.1.18334.1.1.1.2.1.101.3", _
                              "1.3.6.1.4.1.18334.1.1.1.2.1.102.2", _
                              "1.3.6.1.4.1.18334.1.1.1.2.1.102.3", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.79.2", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.79.3", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.80.2", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.80.3", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.101.2", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.101.3", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.102.2", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.102.3"}

        '
        '   関数名 
        '     Sys_BSearch
        '
        '   機能 
        '    指定されたキーを２分探索する
        '
        '   書式 
        '     Private Shared Function Sys_BSearch(ByVal key As String) As Integer
        '
        '   引数 
        '     ByVal key As String    I: キー
        '
        '   戻り値 
        '     Integer                I: 見つかったインデックス／見つからない場合はマイナス値
        '
        Private Shared Function Sys_BSearch(ByVal key As String) As Integer
            Dim newIndex As Integer
            Dim jdgment As Integer
            Dim firstIndex As Integer = 0
            Dim lastIndex As Integer = 0

            ' An empty or Nothing key returns -1 before the table is touched. IsMinervaDevice then
            ' reports False for it.
            If key Is Nothing OrElse key = "" Then
                Return -1
            End If

            lastIndex = mySysOidTblIsMinerva.Length - 1

            Dim sc As StringComparer = StringComparer.OrdinalIgnoreCase
            ' The sort is repeated on each call and changes the shared array itself. Binary search
            ' needs the array ordered before the loop starts.
            Array.Sort(mySysOidTblIsMinerva, sc)

            Do While (firstIndex <= lastIndex)
                ' CInt rounds halves to even. With the 16-entry table the first probe is CInt((15
                ' + 0) / 2) = CInt(7.5) = 8. The midpoint always lies between firstIndex and
                ' lastIndex, so each pass drops at least one index and the loop ends.
                newIndex = CInt((lastIndex + firstIndex) / 2)
                ' A positive result means the key sorts after the probed entry, so the search
                ' keeps the upper half. A negative result keeps the lower half, and zero is a hit.
                jdgment = String.Compare(key, mySysOidTblIsMinerva(newIndex))
                If jdgment = 0 Then
                    Return newIndex
                ElseIf jdgment > 0 Then
                    firstIndex = newIndex + 1
                Else
                    lastIndex = newIndex - 1
                End If
            Loop

            ' Reached once firstIndex passes lastIndex, meaning no table entry equals the key.
            Return -1
        End Function

#End Region
#Region "IsKronosSDevice"
        Public Shared Function IsKronosSDevice(ByVal sSysOid As String) As Boolean
            Dim sTempOID As String = ""
            Dim iLoop As Integer
            Dim sSysOidSplit As String() = sSysOid.Split(CType(".", Char))

            ' Same trimming of the last OID component as IsMinervaDevice, but checked against the
            ' KronosS table.
            If sSysOidSplit.Length < 3 Then
                Return True
            End If

            For iLoop = 0 To sSysOidSplit.Length - 2
                If sTempOID = "" Then
                    sTempOID = sTempOID & sSysOidSplit(iLoop)
                Else
                    sTempOID = sTempOID & "." & sSysOidSplit(iLoop)
                End If
            Next iLoop

            ' A miss, or an empty trimmed key, gives -1 and therefore False.
            If Sys_KronosSSearch(sTempOID) = -1 Then
                Return False
            End If

            Return True
        End Function
        ''' <summary>
        ''' Four-entry table for IsKronosSDevice. Sys_KronosSSearch sorts it in place on each call,
        ''' so the written order does not matter.
        ''' </summary>
        Private Shared mySysOidTblIsKronosS() As String = _
                New String() {"1.3.6.1.4.1.18334.1.1.1.2.1.10017.2", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.10017.2", _
                              "1.3.6.1.4.1.18334.1.1.1.2.1.10018.2", _
                              "1.3.6.1.4.1.18334.1.2.1.2.1.10018.2"}
        '
        '   関数名 
        '     Sys_KronosSSearch
        '
        '   機能 
        '    指定されたキーを２分探索する
        '
        '   書式 
        '     Private Shared Function Sys_KronosSSearch(ByVal key As String) As Integer
        '
        '   引数 
        '     ByVal key As String    I: キー
        '
        '   戻り値 
        '     Integer                I: 見つかったインデックス／見つからない場合はマイナス値
        '
        Private Shared Function Sys_KronosSSearch(ByVal key As String) As Integer
            Dim newIndex As Integer
            Dim jdgment As Integer
            Dim firstIndex As Integer = 0
            Dim lastIndex As Integer = 0

            If key Is Nothing OrElse key = "" Then
                Return -1
            End If

            ' Same search as Sys_BSearch over the four-entry table. With lastIndex = 3 the first
            ' probe is CInt(1.5) = 2, because of rounding to even.
            lastIndex = mySysOidTblIsKronosS.Length - 1

            Dim sc As StringComparer = StringComparer.OrdinalIgnoreCase
            ' Sorting before the loop keeps the binary search valid whatever order the table was
            ' declared in.
            Array.Sort(mySysOidTblIsKronosS, sc)

            Do While (firstIndex <= lastIndex)
                newIndex = CInt((lastIndex + firstIndex) / 2)
                jdgment = String.Compare(key, mySysOidTblIsKronosS(newIndex))
                If jdgment = 0 Then
                    Return newIndex
                ElseIf jdgment > 0 Then
                    firstIndex = newIndex + 1
                Else
                    lastIndex = newIndex - 1
                End If
            Loop

            Return -1
        End Function

#End Region


        Public Property UserTrackBoxDeleteON() As Boolean
            Get
                Return myUserTrackBoxDeleteON
            End Get
            Set(ByVal value As Boolean)
                myUserTrackBoxDeleteON = value
            End Set
        End Property

        ''' <summary>User Management On:Card ID時の名称　取得</summary>
        Public ReadOnly Property ManageOnCardID() As String
            Get
                Return myManageOnCardID
            End Get
        End Property

        ''' <summary>User Management On:User Name Attribute時の名称　取得</summary>
        Public ReadOnly Property ManageOnUserNameAttribute() As String
            Get
                Return myManageOnUserNameAttribute
            End Get
        End Property

        ''' <summary>アプリケーションオプション取得する。</summary>
        ''' <returns>CAppOptionオブジェクト</returns>
        Public Shared Function GetAppOption() As v2.Plugin.InterfaceDefine.AppOption.CAppOption
            ' The path is resolved again on every call, which may create folders. The result is
            ' handed to CAppOption.CreateInstance.
            Return v2.Plugin.InterfaceDefine.AppOption.CAppOption.CreateInstance(GetAppOptionPath())
        End Function

        Private Shared Function GetAppOptionPath() As String
            ' String.Format templates. The local application data folder fills the first one, each
            ' nested folder name is appended in turn, and Systemdata\AppOption.xml is added last.
            Dim AppOptionDirectory As String = "{0}\Systemdata\AppOption.xml"
            Dim MicrosoftDirectory As String = "{0}\DRADEVIO"
            Dim ProductDirectory As String = "{0}\PSDA"

            Dim strTargetPath As String = Application.StartupPath
            Dim strOsUserDir As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
            Dim strAllUserAppOptionDir As String = ""
            Dim strAppOptionDir As String = ""
            ' The two nested folders are checked and created one level at a time. The Systemdata
            ' folder and the XML file themselves are not created here, so the returned path can
            ' point into a folder that does not exist yet.
            strAllUserAppOptionDir = String.Format(MicrosoftDirectory, strOsUserDir)
            If Not Directory.Exists(strAllUserAppOptionDir) Then
                Directory.CreateDirectory(strAllUserAppOptionDir)
            End If
            strAllUserAppOptionDir = String.Format(ProductDirectory, strAllUserAppOptionDir)
            If Not Directory.Exists(strAllUserAppOptionDir) Then
                Directory.CreateDirectory(strAllUserAppOptionDir)
            End If
            strAppOptionDir = strAllUserAppOptionDir

            Return String.Format(AppOptionDirectory, strAppOptionDir)
        End Function


        Public Function DoAuthExtServerSetting(ByVal objAuthmode As CAuthMode) As Boolean
            ' True for MiddleServer and DeviceAndExtServer, and for Server only when
            ' IsMiddleServerUse is set. Every other type is False, including a Server mode without
            ' the middle server.
            Select Case objAuthmode.AuthType
                Case "Server"
                    If objAuthmode.IsMiddleServerUse = True Then
                        Return True
                    Else
                        Return False
                    End If
                Case "MiddleServer"
                    Return True
                Case "DeviceAndExtServer"
                    Return True
                Case Else
                    Return False
            End Select

        End Function
        Public Function DoAuthMiddleServerSetting(ByVal objAuthmode As CAuthMode) As Boolean
            ' Same as DoAuthExtServerSetting except that DeviceAndExtServer is False here. This
            ' method answers only whether a middle server is in play.
            Select Case objAuthmode.AuthType
                Case "MiddleServer"
                    Return True
                Case "Server"
                    If objAuthmode.IsMiddleServerUse = True Then
                        Return True
                    Else
                        Return False
                    End If
                Case Else
                    Return False
            End Select
        End Function
        ''' <summary>"サーバ使用カウント"がOnのEntryの有無をBySetting機器から取得する</summary>
        ''' <returns>"サーバ使用カウント"がOnのEntry有り：True　サーバ使用カウント"がOnのEntryなし：False</returns>
        Public Function DoExServerDownSetting(ByVal objAuthmode As CAuthMode) As Boolean
            ' ToUpper on both sides makes the comparison case-insensitive, so on, ON and On all
            ' return True. A Nothing CounterManagement would throw.
            If (objAuthmode.CounterManagement.ToUpper = "On".ToUpper) Then
                Return True
            Else
                Return False
            End If

        End Function

#Region "Fax Sender Setting"

        Private Function IsFax2SenderEnable(ByVal objDevice As DataObjectV719.CDevice) As Boolean
            Dim bolIsFaxExist As Boolean = False

            ' Scans the whole sender list without stopping early. The flag ends True if at least
            ' one sender slot holds an entry.
            For Each objFaxSenderInfo As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                If objFaxSenderInfo.IsEntry Then
                    bolIsFaxExist = True
                End If
            Next

            If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd Then
                If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion Then
                    If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting = "ReceiveOnly" Then
                        If bolIsFaxExist Then
                            Return True
                        Else
                            Return False
                        End If
                    End If
                End If
            End If
            Return False
        End Function
        Private Function IsFax3SenderEnable(ByVal objDevice As DataObjectV719.CDevice) As Boolean
            Dim bolIsFaxExist As Boolean = False

            ' Same sender-entry scan as IsFax2SenderEnable, repeated for the third line.
            For Each objFaxSenderInfo As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                If objFaxSenderInfo.IsEntry Then
                    bolIsFaxExist = True
                End If
            Next

            ' Same chain of checks as IsFax2SenderEnable, but it uses the third-line support flag
            ' and Line3Setting.
            If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd Then
                If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion Then
                    If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting = "ReceiveOnly" Then
                        If bolIsFaxExist Then
                            Return True
                        Else
                            Return False
                        End If
                    End If
                End If
            End If
            Return False
        End Function

        Private Function IsFax4SenderEnable(ByVal objDevice As DataObjectV719.CDevice) As Boolean
            Dim bolIsFaxExist As Boolean = False

            ' Same sender-entry scan, repeated for the fourth line.
            For Each objFaxSenderInfo As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo In objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList
                If objFaxSenderInfo.IsEntry Then
                    bolIsFaxExist = True
                End If
            Next

            ' Same chain of checks, but it uses the fourth-line support flag and Line4Setting.
            If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th Then
                If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion Then
                    If Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting = "ReceiveOnly" Then
                        If bolIsFaxExist Then
                            Return True
                        Else
                            Return False
                        End If
                    End If
                End If
            End If
            Return False
        End Function

#End Region

#Region "数値だけかどうかチェックする関数 2009/09/29"
        ''' <summary>
        ''' 数値だけかどうかチェックする関数 
        ''' </summary>
        ''' <param name="sCheck"></param>
        Private Function IsNumeric(ByVal sCheck As String) As Boolean
            Dim iTemp As Double

            ' Inside this class, this private IsNumeric hides the Visual Basic IsNumeric function.
            ' Double.TryParse uses the current culture and accepts surrounding spaces and
            ' thousands separators, so text such as " 1,000 " passes, while Nothing or an empty
            ' string returns False.
            If Double.TryParse(sCheck, iTemp) = False Then
                Return False
            End If

            Return True

        End Function
#End Region

        ''' <summary>
        ''' 日付のチェック
        ''' </summary>
        ''' <param name="sCheck">YYYY/MM/DD</param>
        ''' <returns>True:日付、False:日付でない</returns>
        Public Function IsDate(ByVal sCheck As String) As Boolean
            Dim dtTemp As Date
            ' Date.TryParse follows the current culture, so any date form that culture can parse
            ' is accepted, not only YYYY/MM/DD. Nothing or an empty string gives False.
            Return Date.TryParse(sCheck, dtTemp)
        End Function
    End Class

End Namespace
