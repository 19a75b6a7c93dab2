' Menu handlers of the device view form send each list-menu command to the view for the function
' selected in the tree, using SelectedFunction() and GetTargetView(). The import handlers load
' data from the device, a file or LDAP through CDeviceAccess or CFileAccess, then relist the
' affected view, put its focused row back and redraw the tree. All three share one result rule: an
' empty message id means success, "Message_CancelDataLoad" means the user cancelled and nothing is
' shown, and any other id is shown as an error. Export, column, counter and edit commands pass the
' selected function type straight to static AbstractMfpView or CFileAccess members. The
' clear-address command empties both address stores and tells every open address view to redraw.
Option Strict Off
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v2.Library.FileImportLib.Data
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface
Namespace GUI.Main
    Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form
        Implements Global.DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction, IAction

#Region "メンバー変数"

#End Region

#Region "メニュー制御"
        ''' <summary>
        ''' デバイスからインポート押下：ファイルインポートタブ
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuFileImportFromDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' Holds the message id returned by the loader. It stays empty when the selected
            ' function matches no case, so the tree refresh at the end still runs in that case.
            Dim msgId As String = ""
            ' The device loader is built with this form and the shared parameter info. Each load
            ' call below returns a message id instead of throwing.
            Dim deviceAccess As CDeviceAccess = New CDeviceAccess(Me, m_ParameterInfo)
            ' The view is fetched once so the focus, empty-count and selected-row helpers all read
            ' the same view that was current before the load.
            Dim view As AbstractMfpView = GetTargetView()

            ' Only account, short-dial and short-dial VLAN nodes can import from the device. Any
            ' other selection skips the load and ends in a tree refresh.
            Select Case SelectedFunction()
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
                    'アカウントの場合
                    msgId = deviceAccess.LoadTrackFromOldDevice(m_DeviceInfo)
                    ' The track list is rebuilt only on success. A cancelled or failed load leaves
                    ' the view as it was.
                    If (msgId = "") Then
                        AbstractMfpView.ListViewTrack(GetTargetView())
                    End If

                ' The focused row is read before the load because ListViewAbbr rebuilds the list
                ' and loses the focus.
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                    'アドレス（短縮）の場合
                    'デバイスからインポート：ファイルインポートタブ：（短縮)
                    Dim firstIndex As Integer = AbstractMfpView.GetFocusRowAbbr(view)
                    ' The loader gets the total and trailing empty counts and the selected row
                    ' from the view. These let it decide where and how many imported entries fit.
                    msgId = deviceAccess.LoadAbbrFromOldDevice(AbstractMfpView.AllEmptyCountAbbr4Import(view), AbstractMfpView.LaterEmptyCountAbbr4Import(view), _
                                                    m_DeviceInfo, AbstractMfpView.GetSelectRowAbbr(view))
                    If (msgId = "") Then
                        ' Passing True to ListViewAbbr here is followed by an explicit focus
                        ' restore. The clear-address handler instead passes False and restores no
                        ' focus.
                        AbstractMfpView.ListViewAbbr(GetTargetView(), True)
                        ' A value of -1 means no row had focus before the import, so there is
                        ' nothing to restore.
                        If (firstIndex > -1) Then
                            AbstractMfpView.SetFocusRowAbbr(view, firstIndex)
                        End If
                    End If

                ' This mirrors the short-dial case, but every helper and the loader use the VLAN
                ' variants, so the VLAN data set is read and relisted.
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN

                    'アドレス（短縮）の場合
                    'デバイスからインポート：ファイルインポートタブ：（短縮)
                    Dim firstIndex As Integer = AbstractMfpView.GetFocusRowAbbrVLAN(view)
                    ' The same empty counts and selected row are taken from the VLAN helpers of
                    ' the view before the device load.
                    msgId = deviceAccess.LoadAbbrFromOldDeviceVLAN(AbstractMfpView.AllEmptyCountAbbr4ImportVLAN(view), AbstractMfpView.LaterEmptyCountAbbr4ImportVLAN(view), _
                                                    m_DeviceInfo, AbstractMfpView.GetSelectRowAbbrVLAN(view))
                    If (msgId = "") Then
                        AbstractMfpView.ListViewAbbrVLAN(GetTargetView(), True)
                        ' The focused row is restored only when one existed before the import, for
                        ' example index 3 returns to row 3 after relisting.
                        If (firstIndex > -1) Then
                            AbstractMfpView.SetFocusRowAbbrVLAN(view, firstIndex)
                        End If
                    End If

            End Select

            ' The tree is redrawn only after a successful or no-op import, so node counts in the
            ' tree match the relisted view.
            If (msgId = "") Then
                'TreeViewの再表示
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            Else
                ' A user cancel returns "Message_CancelDataLoad", which is silently ignored. Every
                ' other non-empty id is an error.
                If (msgId <> "Message_CancelDataLoad") Then
                    'エラーメッセージ表示
                    Dim msgBox As CMessageBox = New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)
                    ' The message id is passed through to CMessageBox, which shows it under the
                    ' plugin's title with an empty extra text.
                    msgBox.ShowErrorMsg(msgId, "")
                End If
            End If

        End Sub

        ''' <summary>
        ''' FileImportExecute
        ''' </summary>
        ''' <param name="objRequest">CRequest</param>
        ''' <returns>CResult</returns>
        ''' <remarks></remarks>
        Public Function FileImportExecute(objRequest As CRequest) As CResult Implements IAction.FileImportExecute
            ' Implements IAction by handing the request unchanged to the plugin object and
            ' returning its result.
            Return m_HeliosRENNEVOPh21MRPlugin.FileImportExecute(objRequest)
        End Function

        ''' <summary>
        ''' ファイルからインポート押下：ファイルインポートタブ
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuFileImportFromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' Builds the default date string handed to CFileAccess. It is based on the device's
            ' communication date, or on the current time when that date has no year.
            Dim defaultDate As String = ""
            ' An empty or missing Year means the device data carries no date, so the local current
            ' date and time is used instead.
            If (m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year Is Nothing OrElse _
               m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0) Then
                'webphoto上では、日付を認識しないため小豆アプリの場合は今日の日付を入れる
                defaultDate = Date.Now.ToString
            Else
                ' Year, Month and Day are strings, so they are converted with Convert.ToInt32.
                ' They must be numeric and form a valid date, or the conversion or the DateTime
                ' constructor throws. The result is midnight of that day, formatted with the
                ' current culture.
                defaultDate = New System.DateTime( _
                                                Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), _
                                                Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), _
                                                Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day) _
                                                    ).ToString
            End If

            ' The message id follows the same empty, cancel or error rule as the device import.
            Dim msgId As String = ""
            ' The file loader receives the default date, which it can apply to imported records.
            Dim fileAccess As CFileAccess = New CFileAccess(Me, m_ParameterInfo, defaultDate)
            Dim view As AbstractMfpView = GetTargetView()
            ' The app options are reloaded from GetAppOptionPath() on every file import and stored
            ' in the shared field m_AppOption. This ensures the account, user and short-dial
            ' loaders see the current options.
            m_AppOption = CAppOption.CreateInstance(GetAppOptionPath())


            ' Unlike the device import, file import also covers the user node. A node type not
            ' listed here loads nothing.
            Select Case SelectedFunction()
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
                    'アカウントの場合
                    msgId = fileAccess.LoadTrackFromFile(m_DeviceInfo, m_AppOption)
                    ' The list is redrawn only when the load returned an empty id.
                    If (msgId = "") Then
                        AbstractMfpView.ListViewTrack(GetTargetView())
                    End If
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
                    'ユーザーの場合
                    msgId = fileAccess.LoadUserFromFile(m_DeviceInfo, m_AppOption)
                    ' The user list is redrawn only on success, as in the account case.
                    If (msgId = "") Then
                        AbstractMfpView.ListViewUser(GetTargetView())
                    End If
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                    'アドレス（短縮）の場合
                    'ファイルからインポート：ファイルインポートタブ：（短縮)
                    Dim firstIndex As Integer = AbstractMfpView.GetFocusRowAbbr(view)
                    ' As in the device import, the focus is read first, then the view's empty
                    ' counts and selected row tell the loader where imported short-dial entries
                    ' go. m_AppOption is passed through as well.
                    msgId = fileAccess.LoadAbbrFromFile(AbstractMfpView.AllEmptyCountAbbr4Import(view), AbstractMfpView.LaterEmptyCountAbbr4Import(view), _
                                                    m_DeviceInfo, AbstractMfpView.GetSelectRowAbbr(view), m_AppOption)
                    If (msgId = "") Then
                        AbstractMfpView.ListViewAbbr(GetTargetView(), True)
                        ' The prior focus is restored only when it was a real row, not -1.
                        If (firstIndex > -1) Then
                            AbstractMfpView.SetFocusRowAbbr(view, firstIndex)
                        End If
                    End If
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN
                    'アドレス（短縮）の場合
                    'ファイルからインポート：ファイルインポートタブ：（短縮)
                    Dim firstIndex As Integer = AbstractMfpView.GetFocusRowAbbrVLAN(view)
                    ' The VLAN short-dial file load uses LoadVLANAbbrFromFile and the VLAN helpers
                    ' of the view, then relists with ListViewAbbrVLAN.
                    msgId = fileAccess.LoadVLANAbbrFromFile(AbstractMfpView.AllEmptyCountAbbr4ImportVLAN(view), AbstractMfpView.LaterEmptyCountAbbr4ImportVLAN(view), _
                                                    m_DeviceInfo, AbstractMfpView.GetSelectRowAbbrVLAN(view), m_AppOption)
                    If (msgId = "") Then
                        AbstractMfpView.ListViewAbbrVLAN(GetTargetView(), True)
                        If (firstIndex > -1) Then
                            AbstractMfpView.SetFocusRowAbbrVLAN(view, firstIndex)
                        End If
                    End If
            End Select

            ' The tree is redrawn on success, including when no case matched.
            If (msgId = "") Then
                'TreeViewの再表示
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            Else
                ' Cancelled loads stay silent, and any other non-empty id is reported through
                ' CMessageBox.
                If (msgId <> "Message_CancelDataLoad") Then
                    'エラーメッセージ表示
                    Dim msgBox As CMessageBox = New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)
                    msgBox.ShowErrorMsg(msgId, "")
                End If
            End If

        End Sub

        ''' <summary>
        ''' LDAPからインポート押下：ファイルインポートタブ
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuFileImportFromLDAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' This default-date step repeats the file import's logic, falling back to the current
            ' time when the device Year is empty.
            Dim defaultDate As String = ""
            If (m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year Is Nothing OrElse _
               m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0) Then
                'webphoto上では、日付を認識しないため小豆アプリの場合は今日の日付を入れる
                defaultDate = Date.Now.ToString
            Else
                ' Month and Day must convert to integers that form a valid date with Year, or an
                ' exception leaves the handler before any load.
                defaultDate = New System.DateTime( _
                                                Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), _
                                                Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), _
                                                Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day) _
                                                    ).ToString
            End If

            Dim msgId As String = ""
            Dim fileAccess As CFileAccess = New CFileAccess(Me, m_ParameterInfo, defaultDate)
            Dim view As AbstractMfpView = GetTargetView()
            ' Options are reloaded from disk here too, but in this handler only the user load and
            ' no other LDAP loader receives m_AppOption.
            m_AppOption = CAppOption.CreateInstance(GetAppOptionPath())

            ' LDAP import covers the same four node types as file import. Other selections load
            ' nothing.
            Select Case SelectedFunction()
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
                    'アカウントの場合
                    msgId = fileAccess.LoadTrackFromLDAP(m_DeviceInfo)
                    ' The track list is rebuilt only when the LDAP load reports success.
                    If (msgId = "") Then
                        AbstractMfpView.ListViewTrack(GetTargetView())
                    End If

                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
                    'ユーザーの場合
                    msgId = fileAccess.LoadUserFromLDAP(m_DeviceInfo, m_AppOption)
                    ' The user list is rebuilt only on success.
                    If (msgId = "") Then
                        AbstractMfpView.ListViewUser(GetTargetView())
                    End If

                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                    'アドレス（短縮）の場合
                    'LDAPからインポート：ファイルインポートタブ：（短縮)
                    Dim firstIndex As Integer = AbstractMfpView.GetFocusRowAbbr(view)
                    ' The LDAP short-dial load is given the view's empty counts and selected row,
                    ' captured before the list is rebuilt.
                    msgId = fileAccess.LoadAbbrFromLDAP(AbstractMfpView.AllEmptyCountAbbr4Import(view), AbstractMfpView.LaterEmptyCountAbbr4Import(view), _
                                                    m_DeviceInfo, AbstractMfpView.GetSelectRowAbbr(view))
                    If (msgId = "") Then
                        AbstractMfpView.ListViewAbbr(GetTargetView(), True)
                        ' A focus index of -1 means there was no focused row to restore.
                        If (firstIndex > -1) Then
                            AbstractMfpView.SetFocusRowAbbr(view, firstIndex)
                        End If
                    End If

                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN

                    'アドレス（短縮）の場合
                    'LDAPからインポート：ファイルインポートタブ：（短縮)
                    Dim firstIndex As Integer = AbstractMfpView.GetFocusRowAbbrVLAN(view)
                    ' The VLAN variant reads its counts and selected row through the VLAN helpers
                    ' before calling LoadVLANAbbrFromLDAP.
                    msgId = fileAccess.LoadVLANAbbrFromLDAP(AbstractMfpView.AllEmptyCountAbbr4ImportVLAN(view), AbstractMfpView.LaterEmptyCountAbbr4ImportVLAN(view), _
                                                    m_DeviceInfo, AbstractMfpView.GetSelectRowAbbrVLAN(view))
                    If (msgId = "") Then
                        AbstractMfpView.ListViewAbbrVLAN(GetTargetView(), True)
                        If (firstIndex > -1) Then
                            AbstractMfpView.SetFocusRowAbbrVLAN(view, firstIndex)
                        End If
                    End If

            End Select

            ' The tree is redrawn after success, matching the other two import handlers.
            If (msgId = "") Then
                'TreeViewの再表示
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            Else
                ' Only non-cancel ids reach the error box.
                If (msgId <> "Message_CancelDataLoad") Then
                    'エラーメッセージ表示
                    Dim msgBox As CMessageBox = New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)
                    msgBox.ShowErrorMsg(msgId, "")
                End If
            End If

        End Sub

        ''' <summary>
        ''' 表示列設定押下：小豆
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuListColumnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' Column settings open only for the account, user and VLAN user nodes. Any other
            ' selection does nothing.
            Select Case SelectedFunction()
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType
                    AbstractMfpView.TrackListColumnSetting(GetTargetView())
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
                    AbstractMfpView.UserListColumnSetting(GetTargetView())
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN
                    AbstractMfpView.UserListColumnSettingVLAN(GetTargetView())
            End Select

        End Sub

        ''' <summary>
        ''' V2用　Refresh2Template
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub refresh2Template(ByVal _DeviceInfo As CDevice)

            ' Passes the view held at index 69 of m_MfpView together with the given device to
            ' RefreshtoTemplate.
            AbstractMfpView.RefreshtoTemplate(m_MfpView(69), _DeviceInfo)

        End Sub

        ''' <summary>
        ''' 週間タイマの再表示
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub RefreshWeeklyTimer()

            ''タイマーWeekly表示
            If (m_MfpView(23) IsNot Nothing) Then
                ' The view at index 23 of m_MfpView is refreshed only when it has been created.
                ' The Nothing check above skips the refresh when that view was never opened.
                AbstractMfpView.RefreshWeeklyTimer(m_MfpView(23))
            End If

        End Sub

        ''' <summary>
        ''' Track上限設定
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuSettingLimitTrack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' The track limit setting runs on whatever view is current, with no check of the
            ' selected node type.
            AbstractMfpView.CounterLimitSettingTrack(GetTargetView())
        End Sub

        ''' <summary>
        ''' User上限設定
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuSettingLimitUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' The user limit setting runs on the current view with no node type check.
            AbstractMfpView.CounterLimitSettingUser(GetTargetView())
        End Sub

        ''' <summary>
        ''' Trackカウンタークリア押下：小豆
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuClearCounterTrack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' The track counter clear applies to the current view without a node type check.
            AbstractMfpView.ClearCounterTrack(GetTargetView())
        End Sub

        ''' <summary>
        ''' Userカウンタークリア押下：小豆
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuClearCounterUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' Only the user and VLAN user nodes clear counters. Any other selection does nothing.
            Select Case SelectedFunction()
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
                    AbstractMfpView.ClearCounterUser(GetTargetView())

                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN
                    AbstractMfpView.ClearCounterUserVLAN(GetTargetView())

            End Select
        End Sub

        ''' <summary>
        ''' エクスポート押下：アドレス帳（短縮）
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuFileExportAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' The selected type only decides which address store is exported.
            Dim type As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType = SelectedFunction()

            Select Case type
                ' The VLAN short-dial node exports DeviceDataVLAN.Address. Every other node type
                ' exports DeviceData.Address.
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN
                    'アドレス（短縮）の場合,VLAN
                    CFileAccess.SaveTabTextAbbr(m_DeviceInfo.DeviceDataVLAN.Address, m_ParameterInfo)
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                    'アドレス（短縮）の場合,PRODUCT環境
                    CFileAccess.SaveTabTextAbbr(m_DeviceInfo.DeviceData.Address, m_ParameterInfo)
                ' Any node that is not a short-dial type falls back to the non-VLAN address store,
                ' the same as AddressSpeedDialType.
                Case Else
                    CFileAccess.SaveTabTextAbbr(m_DeviceInfo.DeviceData.Address, m_ParameterInfo)

            End Select

        End Sub

        ''' <summary>
        ''' エクスポート押下：Track:ファイルエクスポートタブ
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuFileExportTrack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            'ファイルエクスポート：ファイルエクスポートタブ：Track
            CFileAccess.SaveTabTextTrack(m_DeviceInfo.DeviceData.Authentication.TrackCollection, m_ParameterInfo, m_DeviceInfo.DeviceData.Authentication.AuthSetting)
        End Sub

        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuFileExportUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            '一覧表エクスポート：ファイルエクスポートタブ：User

            Select Case SelectedFunction()
                ' The third argument comes from IsAuthTypeServer and tells SaveTabTextUser which
                ' auth mode the user table is written for.
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType
                    CFileAccess.SaveTabTextUser(m_DeviceInfo.DeviceData.Authentication.UserCollection, m_ParameterInfo, m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo, False))
                ' The VLAN user node exports the VLAN user collection, and the auth-mode flag is
                ' taken from IsAuthTypeServerVLAN.
                Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN
                    'ユーザー一覧のうちドメイン管理者を「パスワードを設定する」userとする
                    CFileAccess.SaveTabTextUser(m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection, m_ParameterInfo, m_ParameterInfo.IsAuthTypeServerVLAN(m_DeviceInfo, False))
                ' Nodes other than the VLAN user node export the non-VLAN user collection with the
                ' non-VLAN auth-mode flag.
                Case Else
                    'ユーザー一覧のうちドメイン管理者を「パスワードを設定する」userとする
                    CFileAccess.SaveTabTextUser(m_DeviceInfo.DeviceData.Authentication.UserCollection, m_ParameterInfo, m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo, False))
            End Select

        End Sub
#End Region

#Region "追加"
        ''' <summary>
        ''' 追加
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuEditAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' The view gets the selected node type so it can choose which add dialog to open.
            AbstractMfpView.OpenAdd(GetTargetView(), SelectedFunction())
        End Sub
#End Region

#Region "編集"
        ''' <summary>
        ''' 編集
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuEditModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' Editing is handled by the view, keyed by the selected node type.
            AbstractMfpView.OpenEdit(GetTargetView(), SelectedFunction())
        End Sub

#End Region

#Region "検索"
        ''' <summary>
        ''' 検索
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuEditSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' The search dialog is chosen by the view from the selected node type.
            AbstractMfpView.OpenFind(GetTargetView(), SelectedFunction())
        End Sub
#End Region

#Region "削除"
        ''' <summary>
        ''' 削除
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuEditRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' The view receives the node type to decide which list the removal applies to.
            AbstractMfpView.RemoveItem(GetTargetView(), SelectedFunction())
        End Sub
#End Region

#Region "コピー"
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuEditCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' Copying is delegated to the view, keyed by the selected node type.
            AbstractMfpView.CopyItem(GetTargetView(), SelectedFunction())
        End Sub

#End Region

#Region "貼り付け"
        ''' <summary>
        ''' 貼り付け
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuEditPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' Pasting is delegated to the view, keyed by the selected node type.
            AbstractMfpView.PasteItem(GetTargetView(), SelectedFunction())
        End Sub
#End Region

#Region "デフォルトに設定"
        ''' <summary>
        ''' デフォルトに設定
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuEditSetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' Setting the default is delegated to the view, keyed by the selected node type.
            AbstractMfpView.SetDefaultItem(GetTargetView(), SelectedFunction())
        End Sub
#End Region

#Region "デバイス環境に反映"

        ''' <summary>
        ''' 反映：アドレス帳の全消去
        ''' </summary>
        ''' <param name="sender">この呼び出し元を識別する、Object型の変数。</param>
        ''' <remarks></remarks>
        Private Sub mnuAddressSettingClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

            '全てのアドレスを消しますか？
            If (m_MessageBox.ShowYesNoMsg("Message_DeleteAllAddress") = DialogResult.Yes) Then

                ' The wait cursor is shown only after the user confirms with Yes. A No answer
                ' leaves everything untouched.
                Me.Cursor = Cursors.WaitCursor
                ' A single variable is reused to fetch each address view in turn.
                Dim tmpView As AbstractMfpView

                ' Any VLAN address node clears the VLAN stores. Every other node, including
                ' non-address ones, clears the non-VLAN stores.
                Select Case SelectedFunction()
                    ' All four VLAN address node types share one branch, so clearing from any of
                    ' them wipes the whole VLAN address book.
                    Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootTypeVLAN, _
                         CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN, _
                         CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN, _
                         CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN

                        'アドレス帳の全消去
                        Utility.CAddressSetting.AllClear(m_DeviceInfo.DeviceDataVLAN.Address, m_DeviceInfo.DeviceDataB02VLAN.Address)

                        'D.アドレス帳（トップレベル)を表示するVIEWに伝える
                        tmpView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootTypeVLAN)
                        ' GetTargetView returns Nothing for a view that has not been created, so
                        ' only open views are told to redraw.
                        If (tmpView IsNot Nothing) Then
                            AbstractMfpView.DataViewAddressVLAN(tmpView)
                        End If

                        'E.アドレス（短縮）を表示するVIEWに伝える
                        tmpView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN)
                        ' The short-dial VLAN list is rebuilt with False, and no focus is restored
                        ' because every entry was removed.
                        If (tmpView IsNot Nothing) Then
                            AbstractMfpView.ListViewAbbrVLAN(tmpView, False)
                        End If

                        'F.アドレス（グループ）を表示するVIEWに伝える
                        tmpView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN)
                        ' The VLAN group list is redrawn only when that view exists.
                        If (tmpView IsNot Nothing) Then
                            AbstractMfpView.ListViewGroupAbbrVLAN(tmpView)
                        End If

                        'G.プログラムキーを表示する画面に伝える
                        tmpView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
                        ' The VLAN program key list is redrawn only when that view exists.
                        If (tmpView IsNot Nothing) Then
                            AbstractMfpView.ListViewProgramKeyVLAN(tmpView)
                        End If
                    ' The non-VLAN branch clears DeviceData and DeviceDataB02 addresses together,
                    ' so both copies stay in step.
                    Case Else
                        'アドレス帳の全消去
                        Utility.CAddressSetting.AllClear(m_DeviceInfo.DeviceData.Address, m_DeviceInfo.DeviceDataB02.Address)

                        'E.アドレス（短縮）を表示するVIEWに伝える
                        tmpView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType)
                        ' Each open non-VLAN address view is rebuilt in turn, starting with
                        ' short-dial. The top-level address view comes last in this branch.
                        If (tmpView IsNot Nothing) Then
                            AbstractMfpView.ListViewAbbr(tmpView, False)
                        End If

                        'F.アドレス（グループ）を表示するVIEWに伝える
                        tmpView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType)
                        ' The group view is redrawn if it is open.
                        If (tmpView IsNot Nothing) Then
                            AbstractMfpView.ListViewGroupAbbr(tmpView)
                        End If

                        'G.プログラムキーを表示する画面に伝える
                        tmpView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType)
                        ' The program key view is redrawn if it is open.
                        If (tmpView IsNot Nothing) Then
                            AbstractMfpView.ListViewProgramKey(tmpView)
                        End If

                        'D.アドレス帳（トップレベル)を表示するVIEWに伝える
                        tmpView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootType)
                        ' The top-level address view is refreshed last here, whereas the VLAN
                        ' branch refreshes it first.
                        If (tmpView IsNot Nothing) Then
                            AbstractMfpView.DataViewAddress(tmpView)
                        End If
                End Select


                'ツリーを都度更新する
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

                ' The cursor is reset only after the tree update, so the wait cursor stays up for
                ' the whole clear and redraw.
                Me.Cursor = Cursors.Default

            End If

        End Sub

#End Region


    End Class
End Namespace
