' Handles the IC-card import menu action and the plugin-action lifecycle of the device view form.
' The import handler copies the non-deleted users into four parallel string collections and
' settles on one card type, asking the user only when several are enabled. It then sets per-type
' reader configuration on an FICCardSerialRead2 dialog and writes changed card IDs back into the
' user collection when that dialog returns OK. On the host side, SetTargetDevice must run before
' Init, which reads the stored target device. Execute then calls beginLoad, which raises lock and
' access events and schedules startByTimer once, and closing the form raises the unlock and exit
' events.
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl
Imports DRADEVIO.bt.psda.Core
Imports DRADEVIO.bt.psda.Core.PluginAppInterface
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.CardReader
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl.[Option]
Imports DRADEVIO.bt.Library.UserAuth.GUI
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.Common

Namespace GUI.Main
    Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form
    Implements pluginAction, pluginInterface.IAction

#Region "メニューイベント"
    ''' <summary>
    ''' ファイル(F)インポート ICカード情報
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub mnuFileImportFromICCardFileSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Returns without showing anything when the device's permanent settings do not enable card
        ' authentication.
        If Not m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth() Then
            Exit Sub
        End If

        'ic認証プラグイン開始
        Dim frmForm As New FICCardSerialRead2
        frmForm.SetHelpProvider(m_ParameterInfo.HelpFolderPath)
        ' The four collections are parallel: entry n of each belongs to the same user. After the
        ' dialog closes, card IDs and types are read back from these same instances, so their
        ' order must match the order of the write-back loop below.
        Dim authNoArraylist As New System.Collections.Specialized.StringCollection
        Dim userNameArraylist As New System.Collections.Specialized.StringCollection
        Dim cardIDArraylist As New System.Collections.Specialized.StringCollection
        Dim cardTypeArraylist As New System.Collections.Specialized.StringCollection

        Dim user As CUserInfo
        ' Users flagged FwDel are skipped. With five users where the third is FwDel, four entries
        ' are collected, and from the fourth user on the snapshot index is one less than the
        ' collection index.
        For i As Integer = 0 To Me.m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
            If Me.m_DeviceInfo.DeviceData.Authentication.UserCollection(i).EditFlag <> EEditFlag.FwDel Then
                user = Me.m_DeviceInfo.DeviceData.Authentication.UserCollection(i).Copy
                authNoArraylist.Add(user.AuthUserSetting.AuthNo)
                userNameArraylist.Add(user.AuthUserSetting.UserName)
                cardIDArraylist.Add(user.UserAuthData.AuthData)
                cardTypeArraylist.Add(user.UserAuthData.CardType)
            End If
        Next i
        frmForm.AuthNoList = authNoArraylist
        frmForm.UserNameList = userNameArraylist
        frmForm.CardIDList = cardIDArraylist
        frmForm.CardTypeList = cardTypeArraylist

        ' The default reader configuration is the FelicaPrivate loadable driver data. The
        ' HidIClass, MifarePid and ExtraCardType_120 to 122 cases below replace it, and every
        ' other card type keeps this value.
        frmForm.ConfigData = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.FelicaPrivate.LoadableDriverData


        Dim cardType As String = String.Empty
        ' The application options are reloaded on every import. The plugin name read here goes
        ' both to the authentication controller and to the read dialog.
        m_AppOption = AppOption.CAppOption.CreateInstance(GetAppOptionPath())

        ' The user is asked only when more than one card type is enabled; with exactly one, that
        ' type is used directly.
        If Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count > 1 Then
            ' マルチCardplugin対応
            ' 本来この場所だとカード番号を読まない限り使用するカードタイプが確定しないが
            ' 顧客要求により、カードタイプの選択が出来るようにする
            With New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.User.FCardTypeSelect(Me.m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath, Me.m_ParameterInfo)
                ' The controller's selected plugin is set before the controller is handed to the
                ' selector form.
                m_AuthDeviceController.SelectedPluginID = m_AppOption.PluginName
                ' カードタイプ選択フォームに、認証デバイスを設定（モデルごとに処理の実行を分岐させるため）
                .SetAuthDeviceController(m_AuthDeviceController)
                ' The first enabled type is preselected, and the selector also receives the full
                ' list to choose from.
                .CardType = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList(0).CardType
                .CardTypeList = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    '無し=none
                    cardType = .CardType
                Else
                    ' カードタイプ選択キャンセル
                    frmForm.Dispose()
                    ' Cancelling the selector disposes the read dialog without showing it and
                    ' leaves all user data untouched.
                    Exit Sub
                End If
            End With
        Else
            ' カードプラグインが1個のときは特に聞かずに進める
            cardType = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList(0).CardType
        End If

        ' The device card-type list receives at most one entry. A type string that matches no case
        ' and does not start with ExtraCardType leaves it empty.
        Dim devcardTypeList As New List(Of CCardTypeInfo.ECardType)
        Select Case cardType
            Case "Felica"
                devcardTypeList.Add(CCardTypeInfo.ECardType.Felica)
            Case "Mifare"
                devcardTypeList.Add(CCardTypeInfo.ECardType.Mifare)
            Case "FcfCampus"
                devcardTypeList.Add(CCardTypeInfo.ECardType.FcfCampus)
            Case "FcfGeneral"
                devcardTypeList.Add(CCardTypeInfo.ECardType.FcfGeneral)
            Case "Ssfc"
                devcardTypeList.Add(CCardTypeInfo.ECardType.Ssfc)
                ' Type A handling for Ssfc follows the IsMifare2 flag. The saved IsSelectSsfc
                ' choice is passed in only in that case, and it is stored back after the dialog at
                ' the end of the method.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMifare2 Then
                    frmForm.IsSsfcTypeA = True
                    frmForm.IsSelectSsfc = m_ParameterInfo.IsSelectSsfc
                Else
                    frmForm.IsSsfcTypeA = False
                End If
            Case "Hid"
                devcardTypeList.Add(CCardTypeInfo.ECardType.Hid)
            Case "HidIClass"
                ' For HidIClass, the configured ID length replaces the default configuration set
                ' earlier.
                frmForm.ConfigData = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength
                devcardTypeList.Add(CCardTypeInfo.ECardType.HidIClass)
            Case "FelicaPrivate"
                devcardTypeList.Add(CCardTypeInfo.ECardType.FelicaPrivate)
            Case "MifarePid"
                Dim driverResource As String = String.Empty

                ' MifarePid configuration is key 1, key 2, key number and block number joined by
                ' commas, in that order.
                driverResource = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1 + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2 + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo
                frmForm.ConfigData = driverResource
                devcardTypeList.Add(CCardTypeInfo.ECardType.MifarePid)
            Case "Multiple"
                devcardTypeList.Add(CCardTypeInfo.ECardType.Multiple)
            Case "Android"
                devcardTypeList.Add(CCardTypeInfo.ECardType.Android)
            Case "ExtraCardType_120"
                Dim extonConfigData As String = String.Empty
                ' When the MiFareE setting is absent, ConfigData becomes an empty string instead
                ' of keeping the default set earlier.
                If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE IsNot Nothing Then
                    ' The field order differs from MifarePid: block number comes before key
                    ' number, followed by ID format, offset and length, seven fields in all.
                    extonConfigData = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey1 + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.MifareKey2 + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.BlockNo + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.KeyNo + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.IdFormat + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Offset + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MiFareE.Length
                End If
                frmForm.ConfigData = extonConfigData
                devcardTypeList.Add(CCardTypeInfo.ECardType.ExtraCardType_120)
            Case "ExtraCardType_121"
                Dim extonConfigData As String = String.Empty
                If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE IsNot Nothing Then
                    ' Five fields are joined by commas: extension flag, ID format, PACS length,
                    ' slice offset and slice length. An absent HidIClassE setting gives an empty
                    ' string.
                    extonConfigData = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdExtensionFlag + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.IdFormat + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.PacsLengthBit + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceOffsetBit + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClassE.SliceLengthBit
                End If
                frmForm.ConfigData = extonConfigData
                devcardTypeList.Add(CCardTypeInfo.ECardType.ExtraCardType_121)
            Case "ExtraCardType_122"
                Dim extonConfigData As String = String.Empty
                If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos IsNot Nothing Then
                    ' This uses the same five-field layout as ExtraCardType_121, taken from the
                    ' HidiClassSeos setting.
                    extonConfigData = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdExtensionFlag + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.IdFormat + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.PacsLengthBit + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceOffsetBit + "," + m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidiClassSeos.SliceLengthBit
                End If
                frmForm.ConfigData = extonConfigData
                devcardTypeList.Add(CCardTypeInfo.ECardType.ExtraCardType_122)
            Case Else
                'Extra-Card-Type対応
                If cardType IsNot Nothing AndAlso cardType.StartsWith("ExtraCardType") Then
                    Dim type As CCardTypeInfo.ECardType = Nothing
                    ' Any other ExtraCardType name is converted by Enum.Parse, so it must match an
                    ' ECardType member name exactly, or Enum.Parse throws.
                    type = DirectCast([Enum].Parse(GetType(CCardTypeInfo.ECardType), cardType), CCardTypeInfo.ECardType)
                    devcardTypeList.Add(type)
                End If
        End Select

        frmForm.DeviceCardTypeList = devcardTypeList
        frmForm.PluginName = m_AppOption.PluginName
        frmForm.ShowInTaskbar = False
        ' The dialog is modal over this form, and only an OK result changes user data. Any other
        ' result still reaches the Ssfc store-back and Dispose below.
        If frmForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim listIndex As Integer = 0
            ' The loop repeats the snapshot's FwDel filter so that listIndex advances only for
            ' users that were put into the collections. This keeps each user matched with its own
            ' snapshot entry.
            For listcount As Integer = 0 To Me.m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                If Me.m_DeviceInfo.DeviceData.Authentication.UserCollection(listcount).EditFlag <> EEditFlag.FwDel Then
                    user = Me.m_DeviceInfo.DeviceData.Authentication.UserCollection(listcount).Copy
                    ' Two copies are taken: user is modified, while copySorce keeps the
                    ' before-state for the two change checks.
                    Dim copySorce As CUserInfo = Me.m_DeviceInfo.DeviceData.Authentication.UserCollection(listcount).Copy

                    ' The lookup is by position in the snapshot, so users with duplicate names
                    ' each receive their own entry's card.
                    Dim cardID As String = cardIDArraylist(listIndex)
                    ' The card type from the dialog is translated to device naming, so TypeC
                    ' becomes Felica and HID becomes Hid.
                    Dim tmpcardType As String = icPluginToMfpPlugin(cardTypeArraylist(listIndex))
                    ' Only users whose card ID changed are touched, and their type and
                    ' authentication method are updated along with the ID. An unchanged ID keeps
                    ' its old card type even if the dialog reports a different one.
                    If Not cardID.Equals(copySorce.UserAuthData.AuthData) Then
                        user.UserAuthData.AuthData = cardID
                        user.UserAuthData.CardType = tmpcardType
                        user.UserAuthData.DeviceAuthMethod = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod

                        ' A user still flagged FwAdd keeps that flag so it stays a new user, while
                        ' any other user that now differs becomes Edit.
                        If Not copySorce.Equals(user) Then
                            If Me.m_DeviceInfo.DeviceData.Authentication.UserCollection(listcount).EditFlag <> EEditFlag.FwAdd Then
                                user.EditFlag = EEditFlag.Edit
                            End If
                        End If
                        ' The modified user replaces the entry at the same collection index, not
                        ' at listIndex.
                        Me.m_DeviceInfo.DeviceData.Authentication.UserCollection(listcount) = user.Copy
                    End If

                    listIndex += 1
                End If
            Next
            ' The user list view and the device tree are refreshed only after the whole collection
            ' has been written back.
            AbstractMfpView.ListViewUser(GetTargetView())
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        End If
        ' The Ssfc selection is stored back whatever the dialog result, but only when Type A mode
        ' was on.
        If frmForm.IsSsfcTypeA Then
            m_ParameterInfo.IsSelectSsfc = frmForm.IsSelectSsfc
        End If
        frmForm.Dispose()
    End Sub

#End Region

#Region "MFP管理者情報,マシーン証明書の内容変更確認処理"

    ''' <summary>
    ''' Both flags start False and are handed to CheckAdminApdate. The result is True when either
    ''' one is True afterwards.
    ''' </summary>
    Public Function IsAdminModorErr() As Boolean
        Dim adminApdate As Boolean = False
        Dim preBackinfoERR As Boolean = False
        CheckAdminApdate(adminApdate, preBackinfoERR)
        Return adminApdate Or preBackinfoERR
    End Function

    ''' <summary>
    ''' Only three names change: TypeC becomes Felica, TypeA becomes Mifare and HID becomes Hid.
    ''' Every other value, listed or not, is returned unchanged; for example, LegicPid stays
    ''' LegicPid.
    ''' </summary>
    Private Shared Function icPluginToMfpPlugin(ByVal cardType As String) As String
        Select Case cardType
            Case "TypeC"
                Return "Felica"
            Case "TypeA"
                Return "Mifare"
            Case "HID"
                Return "Hid"
            Case "FcfCampus"
                Return "FcfCampus"
            Case "FcfGeneral"
                Return "FcfGeneral"
            Case "Ssfc"
                Return "Ssfc"
            Case "HidIClass"
                Return "HidIClass"
            Case "FelicaPrivate"
                Return "FelicaPrivate"
            Case "MifarePid"
                Return "MifarePid"
            Case "LegicPid"
                Return "LegicPid"
            Case "Multiple"
                Return "Multiple"
            Case "Android"
                Return "Android"
            Case Else
                Return cardType
        End Select
    End Function

#End Region

#Region "画面コントロール用関数"

    ''' <summary>
    ''' AppOptionファイルのパスを取得する
    ''' </summary>
    ''' <returns>AppOptionファイルのパス</returns>
    ''' <remarks></remarks>
    Private Function GetAppOptionPath() As String
        ' The templates are filled one inside another, so the folder levels nest in order.
        Dim appOptionFileName As String = "{0}\Systemdata\AppOption.xml"
        Dim companyFolderName As String = "{0}\DRADEVIO"
        Dim productFolderName As String = "{0}\PSDA"
        Dim startupFolderPath As String = Windows.Forms.Application.StartupPath
        Dim localApplicationDataFolderPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Dim tempdir As String = ""
        Dim appOptionFilePath As String = ""
        ' With LocalApplicationData at <L>, the result is
        ' <L>\DRADEVIO\PSDA\Systemdata\AppOption.xml. The DRADEVIO and PSDA folders are created
        ' when missing, but Systemdata is not.
        tempdir = String.Format(companyFolderName, localApplicationDataFolderPath)
        If Not System.IO.Directory.Exists(tempdir) Then
            System.IO.Directory.CreateDirectory(tempdir)
        End If
        tempdir = String.Format(productFolderName, tempdir)
        If Not System.IO.Directory.Exists(tempdir) Then
            System.IO.Directory.CreateDirectory(tempdir)
        End If
        appOptionFilePath = tempdir
        Return String.Format(appOptionFileName, appOptionFilePath)
    End Function
    ''' <summary>デバイスデータを設定する</summary>
    Public WriteOnly Property DeviceData() As CDevice
        Set(ByVal Value As CDevice)
            ' The assigned device replaces m_DeviceInfo, which the import handler reads for users
            ' and card settings.
            m_DeviceInfo = Value
        End Set
    End Property
#End Region

#Region "Implements pluginaction"
    Public ReadOnly Property TargetDeviceList() As System.Collections.Specialized.StringCollection Implements pluginInterface.IAction.TargetDeviceList
        Get
            ' The list holds the single key added by SetTargetDevice.
            TargetDeviceList = m_TargetDeviceKeyList
        End Get
    End Property

    Public ReadOnly Property ActionId() As String Implements pluginInterface.IAction.ActionId
        Get
            ActionId = m_ActionID
        End Get
    End Property


    Public ReadOnly Property ExtensionId() As String Implements pluginInterface.IAction.ExtensionId
        Get
            ExtensionId = m_ExtensionID
        End Get
    End Property

    Public ReadOnly Property PluginId() As String Implements pluginInterface.IAction.PluginId
        Get
            PluginId = m_PluginID
        End Get
    End Property

    <CLSCompliant(False)> _
    Public Function Init(ByVal AppContext As DataContainer.BeanDefine.Bean, ByVal accessInfoBean As DataContainer.BeanDefine.Bean) As Boolean Implements pluginInterface.IAction.Init
        m_AccessInfoBean = accessInfoBean

        ' The plugin, extension and action IDs stored here go into every edit-lock event this form
        ' raises.
        m_PluginID = AppContext.GetValueAsString(DEF_PLUGINID)
        m_ExtensionID = AppContext.GetValueAsString(DEF_EXTENSIONID)
        m_ActionID = AppContext.GetValueAsString(DEF_ACTIONID)

        ' m_TargetDevice must already have been set by SetTargetDevice, since both reads here use
        ' it. The device key is copied into the access bean used by later access and exit events.
        Dim tDeviceName As String = m_TargetDevice.GetValueAsString("RegistrationName")
        m_AccessInfoBean.SetValue("Key", m_TargetDevice.GetValueAsString("Key"))

        ' The load, write and cancel buttons start disabled, with cancel kept visible.
        Me.btnLoad_AcsD.Enabled = False
        Me.btnWrite_AcsD.Enabled = False
        Me.btnCancel_AcsD.Enabled = False
        Me.btnCancel_AcsD.Visible = True

        setMDIChidStyle(Me)
        ' Init always returns True.
        Init = True
    End Function

    <CLSCompliant(False)> _
    Public Sub SetTargetDevice(ByVal device As DataContainer.BeanDefine.Bean) Implements pluginInterface.IAction.SetTargetDevice
        m_TargetDevice = device
        ' A fresh collection is built on each call, so the key list holds exactly the latest
        ' device's key.
        m_TargetDeviceKeyList = New System.Collections.Specialized.StringCollection
        m_TargetDeviceKeyList.Add(m_TargetDevice.GetValueAsString("Key"))
    End Sub

    <CLSCompliant(False)> _
    Public Sub ChangeAppContext(ByVal AppContext As DataContainer.BeanDefine.Bean) Implements pluginInterface.IAction.ChangeAppContext

    End Sub

    Public Sub ChangeWindowState(ByVal WindowState As String) Implements pluginInterface.IAction.ChangeWindowState

    End Sub

    Public Function ConfirmQuit() As Boolean Implements pluginInterface.IAction.ConfirmQuit
        ' Quitting is allowed only when CanClose is set and CloseCancel is not. beginLoad clears
        ' CanClose, so quitting is refused from the start of processing until CanClose is set
        ' again.
        ConfirmQuit = Me.CanClose AndAlso (Not Me.CloseCancel)
    End Function

    Public Sub DoQuit() Implements pluginInterface.IAction.DoQuit

    End Sub

    Public Function Execute(ByVal parent As System.Windows.Forms.Form) As Boolean Implements pluginInterface.IAction.Execute
        ' The current UI culture is copied, and any exception from assigning it is swallowed so
        ' that Execute continues.
        Dim current As New Globalization.CultureInfo(Globalization.CultureInfo.CurrentUICulture.Name)
        Try
            myCulture = current
        Catch ex As Exception
        End Try
        ' The interval becomes 50 only for local file management; otherwise it keeps the value it
        ' already had.
        If m_DeviceManagementInfo.IsLocalFileManagement Then
            ' ローカルファイル管理の場合はタイマー処理の時間短縮
            m_TimerInterVal = 50
        End If
        beginLoad()
        ' Execute always returns True, because the actual work starts later from the timer.
        Execute = True
    End Function

    Public Function GetLastErrorLevel() As String Implements pluginInterface.IAction.GetLastErrorLevel
        GetLastErrorLevel = Me.m_ErrorLevel
    End Function

    Public Function GetLastErrorMessage() As String Implements pluginInterface.IAction.GetLastErrorMessage
        GetLastErrorMessage = Me.m_ErrorMessage
    End Function

    Public Function IsAlive() As Boolean Implements pluginInterface.IAction.IsAlive
        ' The action always reports itself as alive.
        IsAlive = True
    End Function

    Private Sub CMdiEditForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)

        ' The final True argument marks this lock event as the closing one, against the False
        ' raised by beginLoad when processing starts.
        Dim lock_e As New pluginEvent.EditLockEventArgs(m_TargetDevice.GetValueAsString("Key"), m_PluginID, m_ExtensionID, m_ActionID, True)
        RaiseEvent OnDeviceInfoEditLock(Me, lock_e)

        Dim access_e As New pluginEvent.DeviceAccessEventArgs(Me.m_AccessInfoBean)
        ' ClosePlugin receives the device's MAC and host address before OnExit is raised with the
        ' access bean.
        Me.m_HeliosRENNEVOPh21MRPlugin.ClosePlugin(m_DeviceManagementInfo.MacAddress, m_DeviceManagementInfo.HostAddress)
        RaiseEvent OnExit(Me, access_e)
    End Sub


#End Region

#Region "プロトコル処理"

    ''' <summary>処理を開始する</summary>
    ''' <remarks></remarks>
    Private Sub beginLoad()
        ' Closing is blocked and the cancel-end flag cleared before any event is raised.
        Me.CanClose = False
        Me.myCancelEnd = False
        Me.SetLock(False)
        Dim lock_e As New pluginEvent.EditLockEventArgs(m_TargetDevice.GetValueAsString("Key"), m_PluginID, m_ExtensionID, m_ActionID, False)
        RaiseEvent OnDeviceInfoEditLock(Me, lock_e)

        ' The start time is recorded in the access bean before OnAccess is raised with IsEnd set
        ' to False.
        Me.m_AccessInfoBean.SetValue("StartDatetime", Date.Now)
        Dim access_e As New pluginEvent.DeviceAccessEventArgs(Me.m_AccessInfoBean)
        access_e.IsEnd = False
        RaiseEvent OnAccess(Me, access_e)

        ' A copy of the device management info is taken before any work starts.
        Me.bkDeviceManagementInfo = Me.m_DeviceManagementInfo.Copy

        ' UI上での直接起動に見せるため、わずかに遅らせて起動するようにした。
        Me.m_StartTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf Me.startByTimer), Nothing, 300, System.Threading.Timeout.Infinite)

    End Sub


#End Region

#Region "定数定義"

#End Region

#Region "メンバー変数定義"

    '自身のTargetDevice情報

    '自身のTargetDeviceのKeyリスト

    '機能ID

    'アクセスログ用ビーン

    'ロック後処理用のタイマー

    'アクセス後に閉じるのを防ぐためのフラグ

    '元の値を保持しておく

    'ICCardPluginの制御クラス

    'エラー内容保持

    ' タイマー処理の時間間隔
#End Region

End Class
End Namespace
