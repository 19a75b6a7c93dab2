' Shows and edits the print-easy authentication server settings of one device as a four-column
' list beside a panel of editor user controls, one editor per setting. ObjectToGUI loads the
' editors from m_DeviceInfo.DeviceData, adds one list row per setting in a fixed order, and only
' then attaches the DataChanged handlers. Each row's index is stored as a string in its editor's
' Tag, and each ListViewItem.Tag holds its TypeSetting, so a row and its editor can be found from
' either side. On every edit, DataChengedProcess copies all editors back into DeviceData, runs the
' validator, sets the EditFlag by comparing with DeviceDataB02, and refreshes the affected cells.
' Selecting a row hides every editor and shows only the matching one.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectInterface
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Imports KI_DEFINE = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports KI_AUTH_SETTING = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING
Imports KI_LIBRARY = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports KI_UTILITY = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports KI_CONST_FIXED = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports KI_RESOURCE = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CResource
Imports KI_GUI_CONTROL = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting
''' <summary>
''' Inherits AbstractMfpView, whose constructor receives the device management info, the device and
''' the parameter info; m_DeviceInfo and m_ParameterInfo, used throughout but not declared here,
''' come from that base.
''' </summary>
Public Class MfpPrintEasyAuthentication
    Inherits AbstractMfpView

#Region "Constant Value"
    ''' <summary>
    ''' Value Differentiation of each Control
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum TypeSetting
        ''' <summary>
        ''' noData has no row and no editor, and GetControl returns Nothing for it, so it must never
        ''' reach CreateViewSubItem or SetForeColor, which dereference the control they get back.
        ''' </summary>
        noData = 0
        ''' <summary>
        ''' The remaining members count up from 1 in this order; each value is stored in a
        ''' ListViewItem.Tag and cast back with DirectCast when a row is selected.
        ''' </summary>
        ctlTimeOut
        ctlServerAddress
        ctlSearchBase
        ctlSearchBase2
        ctlSearchBase3
        ctlSearchAttribute
        ''' <summary>
        ''' One row covers both the SSL switch and the SSL port number: GetDefaultData encodes them
        ''' in one string and GetErrorIndex sends an error on either of them to this row.
        ''' </summary>
        ctlSslOn
        ctlVerificationStrength
        ctlPortNo
        ctlLdapUser
        ctlReferral
        ''' <summary>
        ''' This is the only row whose editor gets its server list reassigned and its edit state
        ''' refreshed each time the row is selected.
        ''' </summary>
        ctlSynchronizedServer
    End Enum

    ''' <summary>
    ''' Column Value List
    ''' </summary>
    ''' <remarks></remarks>
    Private Const COLUMN_STATUS As Integer = 0
    ''' <summary>
    ''' These index ListViewItem.SubItems, where index 0 (COLUMN_STATUS) is the item's own text, set
    ''' from GetEditMode, and the others follow the order in which CreateViewSubItem calls
    ''' SubItems.Add.
    ''' </summary>
    Private Const COLUMN_ITEM As Integer = 1
    Private Const COLUMN_VALUE As Integer = 2
    ''' <summary>
    ''' The result cell stays empty except on a row flagged by a validation error, where it holds
    ''' the resource text looked up with the validator's item id.
    ''' </summary>
    Private Const COLUMN_RESULT As Integer = 3

    ''' <summary>
    ''' Scroll Bar Width
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SCROLLBAR_WIDTH As Integer = 22

#End Region

    ''' <summary>
    ''' Built in myInit with the dialog title taken from m_ParameterInfo.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Next row index to hand out. InitForm resets it to 0, and CreateViewSubItem copies it into
    ''' the editor's Tag before incrementing, so after InitForm the timeout editor holds "0" and the
    ''' synchronized-server editor holds "11".
    ''' </summary>
    Private myListIndex As Integer

#Region " Constructor Process "
    ''' <summary>
    ''' Passes the three objects to AbstractMfpView, then creates and configures the controls. The
    ''' list rows are not filled here; ObjectToGUI fills them later.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV719.CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)

        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        '初期処理
        InitializeComponent()

        ' myInit has to follow InitializeComponent because it configures controls the designer
        ' code creates, such as lstSetting, whose width InitListView reads.
        myInit()
    End Sub

#End Region

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        CFormUtility.SetControlStyle(Me, ToolTip1)

        ''control
        InitControl()

        'UserControl
        AllInitialize()

        ''listview
        InitListView(SCROLLBAR_WIDTH)
        ' Every editor starts hidden; one becomes visible only when
        ' lstSetting_SelectedIndexChanged handles a selected row.
        AllOff()

    End Sub

    ''' <summary>
    ''' 詳細設定領域（ユーザー操作コントロールの初期）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()

        ''基本設定

        ''認証機器サーバー追設定
        ' タイムアウト
        ctlTimeOut.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting.TimeOut, UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)

        ' サーバーアドレス
        ctlServerAddress.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting.ServerAddress, UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)

        '検索ベース１
        ctlSearchBase.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase, UserComponent.PsaInputText.ControlType.ValueArea, ToolTip1, ctlSearchBase.lblTitle, m_ParameterInfo)
        '検索ベース２
        ctlSearchBase2.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase2, UserComponent.PsaInputText.ControlType.ValueArea, ToolTip1, ctlSearchBase2.lblTitle, m_ParameterInfo)
        ' 検索ベース３
        ctlSearchBase3.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase3, UserComponent.PsaInputText.ControlType.ValueArea, ToolTip1, ctlSearchBase3.lblTitle, m_ParameterInfo)

        ' 検索属性
        ctlSearchAttribute.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting.SearchAttribute, UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
        ' SSLを使用して接続する
        ctlSslOn.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting.SslPortNo, UserComponent.PsaInputText.ControlType.ValueArea, Nothing, ToolTip1, m_ParameterInfo)
        ' 証明書の検証
        ctlVerificationStrength.InitControl(Nothing, Nothing, Nothing, Nothing, Nothing, ToolTip1, m_ParameterInfo)
        ' Port番号
        ctlPortNo.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting.PortNo, UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
        ' LDAPサーバーにログインするユーザー
        ctlLdapUser.InitControl(KI_DEFINE.Validater.DefAuth_AuthSetting.PrintEasyAuthentication.ServerSetting, KI_UTILITY.CPrintEasyAuthServerSetting.GetAuthenticationMethodItemList(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable), ToolTip1, m_ParameterInfo)
        ' Caps typed user names at 64 characters. This comes after ctlLdapUser.InitControl, so
        ' this value overrides any MaxLength set inside that call. That InitControl call gets its
        ' authentication method list from CPrintEasyAuthServerSetting, chosen by the device's
        ' FIPS-mode flag.
        ctlLdapUser.txtUserName.MaxLength = 64

        ' referral追従を行う
        ctlReferral.InitControl(ToolTip1, m_ParameterInfo)

        ' 連携する外部認証サーバー
        ctlSynchronizedServer.InitControl(m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList, ToolTip1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Initialize All Usercontrols
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()

        ' Each editor fills its parent container, so while all but one are hidden, the visible
        ' editor takes the whole editing area.
        ctlTimeOut.Dock = DockStyle.Fill
        ctlServerAddress.Dock = DockStyle.Fill
        ctlSearchBase.Dock = DockStyle.Fill
        ctlSearchBase2.Dock = DockStyle.Fill
        ctlSearchBase3.Dock = DockStyle.Fill
        ctlSearchAttribute.Dock = DockStyle.Fill
        ctlSslOn.Dock = DockStyle.Fill
        ctlVerificationStrength.Dock = DockStyle.Fill
        ctlPortNo.Dock = DockStyle.Fill
        ctlLdapUser.Dock = DockStyle.Fill
        ctlReferral.Dock = DockStyle.Fill
        ctlSynchronizedServer.Dock = DockStyle.Fill
    End Sub

#Region " InitListView Process "
    ''' <summary>
    ''' ListViewの初期化
    ''' </summary>
    ''' <param name="intScrollBarWidth">スクロールバーの幅</param>
    ''' <remarks></remarks>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)
        '' 各カラム幅
        Dim dblWidth As Double = Convert.ToDouble(Me.lstSetting.Width - intScrollBarWidth)
        ' The status, item and value columns get 10%, 15% and 30% of the list width minus the
        ' scrollbar allowance. For example, a 622-pixel list leaves 600, split into 60, 90, 180
        ' and 270 for the result column.
        Dim intColumnWidth_Status As Integer = Convert.ToInt32(dblWidth * 0.1)
        Dim intColumnWidth_Item As Integer = Convert.ToInt32(dblWidth * 0.15)
        Dim intColumnWidth_Value As Integer = Convert.ToInt32(dblWidth * 0.3)
        ' The result width is derived by subtraction, so any rounding from the three
        ' Convert.ToInt32 calls lands in this column and the four widths always add up to the
        ' usable width.
        Dim intColumnWidth_Result As Integer = Convert.ToInt32(dblWidth) - (intColumnWidth_Status + intColumnWidth_Item + intColumnWidth_Value)

        With lstSetting
            ' BeginUpdate and EndUpdate keep the list from redrawing while the view style and the
            ' four columns are set.
            .BeginUpdate()

            ' 表示方式をレポート
            .View = View.Details
            ' Single selection means lstSetting_SelectedIndexChanged only needs SelectedIndices(0)
            ' to find the one editor to show.
            .MultiSelect = False        ' 複数行を選択しない
            .GridLines = True           ' グリッド線を表示する
            .CheckBoxes = False         ' チェックボックスを表示しない
            .HideSelection = False      ' フォーカスを失っても選択状態を表示し続ける
            .HeaderStyle = ColumnHeaderStyle.Nonclickable       ' カラムをクリックできなくする
            .FullRowSelect = True       ' 行選択が可能なら列中のすべての項目が選択される
            .HoverSelection = False     ' マウスをアイテム上にポイントしたときに選択されないようにする

            ' カラムの追加
            .Columns.Add(KI_RESOURCE.GetResource("ColumnName_Status"), intColumnWidth_Status, HorizontalAlignment.Left)
            .Columns.Add(KI_RESOURCE.GetResource("ColumnName_Item"), intColumnWidth_Item, HorizontalAlignment.Left)
            .Columns.Add(KI_RESOURCE.GetResource("ColumnName_Value"), intColumnWidth_Value, HorizontalAlignment.Left)
            .Columns.Add(KI_RESOURCE.GetResource("ColumnName_Result"), intColumnWidth_Result, HorizontalAlignment.Left)

            .EndUpdate()
        End With

    End Sub

#End Region

    ''' <summary>
    ''' 機器設定操作コントロールのOFF処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()

        ' Hides every editor. It is called at startup and at the start of each handled selection,
        ' so at most one editor is visible at a time.
        ctlTimeOut.Visible = False
        ctlServerAddress.Visible = False
        ctlSearchBase.Visible = False
        ctlSearchBase2.Visible = False
        ctlSearchBase3.Visible = False
        ctlSearchAttribute.Visible = False
        ctlSslOn.Visible = False
        ctlVerificationStrength.Visible = False
        ctlPortNo.Visible = False
        ctlLdapUser.Visible = False
        ctlReferral.Visible = False
        ctlSynchronizedServer.Visible = False
    End Sub

#Region " InitForm Process "
    ''' <summary>
    '''  ListView：初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()

        ' Counter
        myListIndex = 0

        '' 基本設定
        ' タイムアウト
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_PrintEasyAuthentication_TimeOut"), TypeSetting.ctlTimeOut)

        '' 詳細設定
        ' サーバーアドレス
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_AuthDataSearch_ServerAddress"), TypeSetting.ctlServerAddress)
        ' 検索ベース１
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_PrintEasyAuthentication_SearchBase1"), TypeSetting.ctlSearchBase)
        ' 検索ベース２
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_PrintEasyAuthentication_SearchBase2"), TypeSetting.ctlSearchBase2)
        '検索ベース３
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_PrintEasyAuthentication_SearchBase3"), TypeSetting.ctlSearchBase3)
        ' 検索属性
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_AuthDataSearch_SearchAttribute"), TypeSetting.ctlSearchAttribute)
        ' SSLを使用して接続する
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_AuthDataSearch_SslOn"), TypeSetting.ctlSslOn)
        ' 証明書の検証
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_AuthDataSearch_VerificationStrength"), TypeSetting.ctlVerificationStrength)
        ' Port番号
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_AuthDataSearch_PortNo"), TypeSetting.ctlPortNo)
        ' LDAPサーバーにログインするユーザー
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_AuthDataSearch_LdapUser"), TypeSetting.ctlLdapUser)
        ' referral追従を行う
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_AuthDataSearch_Referral"), TypeSetting.ctlReferral)
        ' 連携する外部認証サーバー
        CreateViewSubItem(KI_RESOURCE.GetResource("ColumnName_AuthDataSearch_SynchronizedServer"), TypeSetting.ctlSynchronizedServer)

        ' Rows are added in a fixed order, timeout first and synchronized server last, and each
        ' row index ends up in its editor's Tag. DataChengedProcess and GetErrorIndex find rows
        ' only through those Tags, and selection uses the row's own Tag, so reordering these calls
        ' moves rows without breaking the mapping. Once the rows exist, UpdateTree is given the
        ' device info without the two extra flags that the call after each edit passes.
        m_ParameterInfo.UpdateTree(m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' 一覧にデータ行を作成する
    ''' </summary>
    ''' <param name="strName">項目名</param>
    ''' <param name="enmType">各ユーザープロパティ</param>
    ''' <remarks></remarks>
    Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)

        '画面パラメータ
        Dim xxxCtlData As String = Me.GetDisplayData(enmType)
        '編集モード
        Dim xxxDefault As String = Me.GetDefaultData(enmType)

        ' xxxCtlData is the editor's current value and xxxDefault the matching value built from
        ' DeviceDataB02, both in the same string form, so GetEditMode compares them as plain
        ' strings and marks the row Update when they differ. strValue is the readable text for the
        ' value column.
        Dim strValue As String = Me.GetDisplayValue(enmType)

        '設定値
        Dim objListViewItem As ListViewItem = lstSetting.Items.Add(Me.GetEditMode(xxxCtlData, xxxDefault))
        ' Sub-items are added in column order: item name, value, then an empty result cell,
        ' matching COLUMN_ITEM, COLUMN_VALUE and COLUMN_RESULT.
        objListViewItem.SubItems.Add(strName)
        objListViewItem.SubItems.Add(strValue)  ' 本体取得時は基本的にディスプレイを表示を行う
        objListViewItem.SubItems.Add("")
        ' The row keeps its enum so a selected row can be mapped back to its editor. The next
        ' steps write the row index into the editor's Tag, which requires enmType to have a
        ' control in GetControl.
        objListViewItem.Tag = enmType

        ' コントロール背景色
        SetForeColor(objListViewItem, enmType)

        '対応のコントロールにのタグ設定
        GetControl(enmType).Tag = myListIndex.ToString()

        '一覧行枝番インクリメント
        myListIndex = myListIndex + 1

    End Sub

    ''' <summary>
    ''' コントロール設定
    ''' </summary>
    ''' <param name="objListViewItem">リスト選択行</param>
    ''' <param name="enmType"></param>
    ''' <remarks></remarks>
    Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)

        ' Rows whose editor is disabled are drawn in ControlDark so they read as inactive; enabled
        ' ones use the normal window text colour. This runs at row creation and after each edit,
        ' so the colour follows the editor's Enabled state only at those moments.
        If GetControl(enmType).Enabled = True Then
            objListViewItem.ForeColor = SystemColors.WindowText
        Else
            objListViewItem.ForeColor = SystemColors.ControlDark
        End If

    End Sub
#End Region

#Region "Common"

    ''' <summary>
    ''' 表示データ
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
        ' Returns each editor's value in the form its GetValue builds, which is the form
        ' GetDefaultData reproduces from DeviceDataB02. Any type without a case, including noData,
        ' returns an empty string.
        GetDisplayData = ""
        Select Case enmType
            Case TypeSetting.ctlTimeOut
                ' タイムアウト
                GetDisplayData = Me.ctlTimeOut.GetValue()

            Case TypeSetting.ctlServerAddress
                ' サーバーアドレス
                GetDisplayData = Me.ctlServerAddress.GetValue()

            ' The editor's title text is passed both here and to CreateValueList in
            ' GetDefaultData, so both strings are built from the same title.
            Case TypeSetting.ctlSearchBase
                ' 検索ベース１
                GetDisplayData = Me.ctlSearchBase.GetValue(Me.ctlSearchBase.lblTitle.Text)

            Case TypeSetting.ctlSearchBase2
                ' 検索ベース２
                GetDisplayData = Me.ctlSearchBase2.GetValue(Me.ctlSearchBase2.lblTitle.Text)

            Case TypeSetting.ctlSearchBase3
                ' 検索ベース３
                GetDisplayData = Me.ctlSearchBase3.GetValue(Me.ctlSearchBase3.lblTitle.Text)

            Case TypeSetting.ctlSearchAttribute
                ' 検索属性
                GetDisplayData = Me.ctlSearchAttribute.GetValue()

            Case TypeSetting.ctlSslOn
                ' SSLを使用して接続する
                GetDisplayData = Me.ctlSslOn.GetValue()

            Case TypeSetting.ctlVerificationStrength
                ' 証明書の検証
                GetDisplayData = Me.ctlVerificationStrength.GetValue()

            Case TypeSetting.ctlPortNo
                ' Port番号
                GetDisplayData = Me.ctlPortNo.GetValue()

            Case TypeSetting.ctlLdapUser
                ' LDAPサーバーにログインするユーザー
                GetDisplayData = Me.ctlLdapUser.GetValue()

            Case TypeSetting.ctlReferral
                ' referral追従を行う
                GetDisplayData = Me.ctlReferral.GetValue()

            Case TypeSetting.ctlSynchronizedServer
                ' 連携する外部認証サーバー
                GetDisplayData = Me.ctlSynchronizedServer.GetValue()
        End Select

    End Function

    ''' <summary>
    ''' 対応の値を取得する
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
        ' Builds the baseline value for one setting from DeviceDataB02 in the form the editors'
        ' GetValue produces, so CreateViewSubItem and DataChengedProcess can detect a change by
        ' string inequality. Composite settings go through the editor's own CreateValueList.
        GetDefaultData = ""
        Select Case enmType
            Case TypeSetting.ctlTimeOut
                ' タイムアウト
                GetDefaultData = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.TimeOut

            Case TypeSetting.ctlServerAddress
                ' サーバーアドレス
                GetDefaultData = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.ServerAddress

            Case TypeSetting.ctlSearchBase
                ' 検索ベース１
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange = "EntireTree" Then
                    GetDefaultData = Me.ctlSearchBase.CtlSearchBase.CreateValueList(Me.ctlSearchBase.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase, Me.ctlSearchBase.CtlSearchBase.rdoSubTree.Text)
                Else
                    GetDefaultData = Me.ctlSearchBase.CtlSearchBase.CreateValueList(Me.ctlSearchBase.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase, Me.ctlSearchBase.CtlSearchBase.rdoOneLevel.Text)
                End If

            Case TypeSetting.ctlSearchBase2
                ' 検索ベース2
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange2 = "EntireTree" Then
                    GetDefaultData = Me.ctlSearchBase2.CtlSearchBase.CreateValueList(Me.ctlSearchBase2.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase2, Me.ctlSearchBase2.CtlSearchBase.rdoSubTree.Text)
                Else
                    GetDefaultData = Me.ctlSearchBase2.CtlSearchBase.CreateValueList(Me.ctlSearchBase2.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase2, Me.ctlSearchBase2.CtlSearchBase.rdoOneLevel.Text)
                End If

            Case TypeSetting.ctlSearchBase3
                ' 検索ベース3
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange3 = "EntireTree" Then
                    GetDefaultData = Me.ctlSearchBase3.CtlSearchBase.CreateValueList(Me.ctlSearchBase3.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase3, Me.ctlSearchBase3.CtlSearchBase.rdoSubTree.Text)
                Else
                    GetDefaultData = Me.ctlSearchBase3.CtlSearchBase.CreateValueList(Me.ctlSearchBase3.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase3, Me.ctlSearchBase3.CtlSearchBase.rdoOneLevel.Text)
                End If

            Case TypeSetting.ctlSearchAttribute
                ' 検索属性
                GetDefaultData = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchAttribute

            Case TypeSetting.ctlSslOn
                ' SSLを使用して接続する
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.IsSslOn = False Then
                    GetDefaultData = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.IsSslOn)
                Else
                    GetDefaultData = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.IsSslOn) & "," & _
                                     m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SslPortNo
                End If

            ' All five certificate-check flags go into one value string, so a change to any of
            ' them marks this single row as updated.
            Case TypeSetting.ctlVerificationStrength
                ' 証明書の検証
                GetDefaultData = Me.ctlVerificationStrength.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsExpirationDate, _
                                                                            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsCN, _
                                                                            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsKeyDirections, _
                                                                            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsChain, _
                                                                            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsLapseConfirmation)

            Case TypeSetting.ctlPortNo
                ' Port番号
                GetDefaultData = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.PortNo

            ' Method, user name, password and domain name are combined through
            ' ctlLdapUser.CreateValueList, so a change to any of them, the password included,
            ' shows as an update on this one row.
            Case TypeSetting.ctlLdapUser
                ' LDAPサーバーにログインするユーザー
                GetDefaultData = ctlLdapUser.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.AuthenticationMethod, _
                                                               m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.LdapUser.User, _
                                                               False, _
                                                               m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.LdapUser.Password, _
                                                               m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.LdapUser.DomainName)

            ' The baseline here is the boolean's text, "True" or "False".
            Case TypeSetting.ctlReferral
                ' referral追従を行う
                GetDefaultData = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.IsReferral)

            Case TypeSetting.ctlSynchronizedServer
                ' 連携する外部認証サーバー
                GetDefaultData = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SynchronizedServer
        End Select

    End Function

    ''' <summary>
    ''' 画面パラメータの値を取得する
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String

        ' Returns the readable text shown in the value column, which is not the comparison string.
        ' SSL is rendered with the use and do-not-use messages from m_ParameterInfo and referral
        ' with its on and off messages, rather than as raw booleans.
        GetDisplayValue = ""

        Select Case enmType
            Case TypeSetting.ctlTimeOut
                ' タイムアウト
                GetDisplayValue = Me.ctlTimeOut.GetText(False)

            Case TypeSetting.ctlServerAddress
                ' サーバーアドレス
                GetDisplayValue = Me.ctlServerAddress.GetText(False)

            Case TypeSetting.ctlSearchBase
                ' 検索ベース１
                GetDisplayValue = Me.ctlSearchBase.GetText(Me.ctlSearchBase.lblTitle.Text)

            Case TypeSetting.ctlSearchBase2
                ' 検索ベース２
                GetDisplayValue = Me.ctlSearchBase2.GetText(Me.ctlSearchBase2.lblTitle.Text)

            Case TypeSetting.ctlSearchBase3
                '  検索ベース３
                GetDisplayValue = Me.ctlSearchBase3.GetText(Me.ctlSearchBase3.lblTitle.Text)

            Case TypeSetting.ctlSearchAttribute
                ' 検索属性
                GetDisplayValue = Me.ctlSearchAttribute.GetText(False)

            Case TypeSetting.ctlSslOn
                ' SSLを使用して接続する
                GetDisplayValue = Me.ctlSslOn.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage)

            Case TypeSetting.ctlVerificationStrength
                ' 証明書の検証
                GetDisplayValue = Me.ctlVerificationStrength.GetText()

            Case TypeSetting.ctlPortNo
                ' Port番号
                GetDisplayValue = Me.ctlPortNo.GetText(False)

            Case TypeSetting.ctlLdapUser
                ' LDAPサーバーにログインするユーザー
                GetDisplayValue = Me.ctlLdapUser.GetText()

            Case TypeSetting.ctlReferral
                ' referral追従を行う
                GetDisplayValue = Me.ctlReferral.GetText(m_ParameterInfo.ManageOnMessage, m_ParameterInfo.ManageOffMessage)

            Case TypeSetting.ctlSynchronizedServer
                ' 連携する外部認証サーバー
                GetDisplayValue = Me.ctlSynchronizedServer.GetText()

        End Select

    End Function

    ''' <summary>
    ''' 対応のコントロールを取得する
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetControl(ByVal enmType As TypeSetting) As Control
        ' Maps a setting to its editor. noData and any unlisted value give Nothing, which the
        ' callers here dereference directly, so only the twelve listed settings may be passed.
        GetControl = Nothing
        Select Case enmType
            Case TypeSetting.ctlTimeOut
                ' タイムアウト
                GetControl = Me.ctlTimeOut

            Case TypeSetting.ctlServerAddress
                ' サーバーアドレス
                GetControl = Me.ctlServerAddress

            Case TypeSetting.ctlSearchBase
                ' 検索ベース１
                GetControl = Me.ctlSearchBase

            Case TypeSetting.ctlSearchBase2
                ' 検索ベース２
                GetControl = Me.ctlSearchBase2

            Case TypeSetting.ctlSearchBase3
                ' 検索ベース3
                GetControl = Me.ctlSearchBase3

            Case TypeSetting.ctlSearchAttribute
                ' 検索属性
                GetControl = Me.ctlSearchAttribute

            Case TypeSetting.ctlSslOn
                ' SSLを使用して接続する
                GetControl = Me.ctlSslOn

            Case TypeSetting.ctlVerificationStrength
                ' 証明書の検証
                GetControl = Me.ctlVerificationStrength

            Case TypeSetting.ctlPortNo
                ' Port番号
                GetControl = Me.ctlPortNo

            Case TypeSetting.ctlLdapUser
                ' LDAPサーバーにログインするユーザー
                GetControl = Me.ctlLdapUser

            Case TypeSetting.ctlReferral
                ' referral追従を行う
                GetControl = Me.ctlReferral

            Case TypeSetting.ctlSynchronizedServer
                ' 連携する外部認証サーバー
                GetControl = Me.ctlSynchronizedServer
        End Select
    End Function

#End Region

#Region " Get EditMode Process "

    ''' <summary>
    ''' 各部品の項目ステータスの取得
    ''' </summary>
    ''' <param name="isDirty">DirtyFlug</param>
    ''' <returns>項目ステータス</returns>
    ''' <remarks></remarks>
    Private Overloads Function GetEditMode(ByVal isDirty As Boolean) As String
        ' Returns the NoSpecification resource text when the flag is set and an empty string
        ' otherwise; an exception during resource lookup is swallowed and also yields an empty
        ' string.
        Try
            If isDirty Then
                Return KI_RESOURCE.GetResource("NoSpecification")
            Else
                Return ""
            End If
        Catch ex As Exception
        End Try
        ' Reached only when the code inside Try throws.
        Return ""
    End Function
    ''' <summary>
    ''' 各部品の項目ステータスの取得
    ''' </summary>
    ''' <param name="strValue">現在値</param>
    ''' <param name="strDefaultValue">差分値</param>
    ''' <returns>項目ステータス</returns>
    ''' <remarks></remarks>
    Private Overloads Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
        ' Any difference between the current and the baseline string gives the EditMode_Update
        ' text for the status column, and equal strings give an empty status; as in the other
        ' overload, a failing resource lookup falls through to the empty result.
        Try
            If (strValue <> strDefaultValue) Then
                Return KI_RESOURCE.GetResource("EditMode_Update")
            Else
                Return ""
            End If
        Catch ex As Exception
        End Try
        Return ""
    End Function

#End Region

#Region " Initial Combo Process "
    ''' <summary>
    ''' 各部品の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitCombo()

    End Sub

#End Region

#Region " ObjectToGUI Process "
    ''' <summary>
    '''  GUI化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        ' Order matters here. Editors are filled from DeviceData first, then InitForm reads them
        ' to build the rows and Tags, and only then are the DataChanged handlers attached, so any
        ' DataChanged raised by these SetData calls reaches no handler of this view.
        Me.InitCombo()

        '' 基本設定
        Me.ctlTimeOut.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.TimeOut)
        Me.ctlServerAddress.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.ServerAddress)

        ' 検索ベース１
        Dim isChecked As Boolean = False
        ' Only the exact string "EntireTree" selects the whole-tree option. The flag and its
        ' inverse are both passed, so exactly one of the two range choices is set.
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange = "EntireTree" Then
            isChecked = True
        End If
        Me.ctlSearchBase.SetData(isChecked, Not (isChecked), m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase)
        ' 検索ベース2
        isChecked = False
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange2 = "EntireTree" Then
            isChecked = True
        End If
        Me.ctlSearchBase2.SetData(isChecked, Not (isChecked), m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase2)
        ' 検索ベース3
        isChecked = False
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchRange3 = "EntireTree" Then
            isChecked = True
        End If
        Me.ctlSearchBase3.SetData(isChecked, Not (isChecked), m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchBase3)
        ' 検索属性
        Me.ctlSearchAttribute.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SearchAttribute)
        ' SSLを使用して接続する
        Me.ctlSslOn.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.IsSslOn, m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SslPortNo)
        ' 証明書の検証
        Me.ctlVerificationStrength.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsExpirationDate, _
                                           m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsCN, _
                                           m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsKeyDirections, _
                                           m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsChain, _
                                           m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.VerificationStrength.IsLapseConfirmation)
        ' Port番号
        Me.ctlPortNo.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.PortNo)
        ' LDAPサーバーにログインするユーザー
        Me.ctlLdapUser.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.LdapUser, m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.AuthenticationMethod)
        ' referral追従を行う
        Me.ctlReferral.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.IsReferral)
        ' 連携する外部認証サーバー
        Me.ctlSynchronizedServer.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting.SynchronizedServer)

        'ListView 
        Me.InitForm()

        'handler
        Me.AddHandlerProcess()

        ' Selects row 0, the timeout row. InitForm must have added rows first, otherwise Items(0)
        ' would throw.
        Me.lstSetting.Items(0).Selected = True

    End Sub
    ''' <summary>
    ''' Calls ObjectToGUI, which fills the editors and the list rows; until then the list has its
    ''' columns but no rows.
    ''' </summary>
    Private Sub MfpPrintEasyAuthentication_Load(sender As Object, e As EventArgs)
        Me.ObjectToGUI()
    End Sub
#End Region

#Region "Handler Process"
    ''' <summary>
    ''' UserControl Handler Added
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        ' 基本設定
        ' タイムアウト
        AddHandler Me.ctlTimeOut.DataChanged, AddressOf Me.ctlTimeOut_DataChanged

        '' 詳細設定
        ' サーバーアドレス
        AddHandler Me.ctlServerAddress.DataChanged, AddressOf Me.ctlServerAddress_DataChanged
        ' 検索ベース１
        AddHandler Me.ctlSearchBase.DataChanged, AddressOf Me.ctlSearchBase_DataChanged
        ' 検索ベース２
        AddHandler Me.ctlSearchBase2.DataChanged, AddressOf Me.ctlSearchBase2_DataChanged
        ' 検索ベース３
        AddHandler Me.ctlSearchBase3.DataChanged, AddressOf Me.ctlSearchBase3_DataChanged
        ' 検索属性
        AddHandler Me.ctlSearchAttribute.DataChanged, AddressOf Me.ctlSearchAttribute_DataChanged
        ' SSLを使用して接続する
        AddHandler Me.ctlSslOn.DataChanged, AddressOf Me.ctlSslOn_DataChanged
        ' 証明書の検証
        AddHandler Me.ctlVerificationStrength.DataChanged, AddressOf Me.ctlVerificationStrength_DataChanged
        ' Port番号
        AddHandler Me.ctlPortNo.DataChanged, AddressOf Me.ctlPortNo_DataChanged
        ' LDAPサーバーにログインするユーザー
        AddHandler Me.ctlLdapUser.DataChanged, AddressOf Me.ctlLdapUser_DataChanged
        ' referral追従を行う
        AddHandler Me.ctlReferral.DataChanged, AddressOf Me.ctlReferral_DataChanged
        ' 連携する外部認証サーバー
        AddHandler Me.ctlSynchronizedServer.DataChanged, AddressOf Me.ctlSynchronizedServer_DataChanged
    End Sub

    ' 基本設定
    ' タイムアウト
    Private Sub ctlTimeOut_DataChanged(sender As Object, e As EventArgs)
        ' The sender's Tag carries the row index written by CreateViewSubItem, such as "0" for the
        ' timeout editor, so the handler finds its row without searching the list. The handlers
        ' below follow the same pattern, each with its own setting.
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlTimeOut)
    End Sub

    '' 詳細設定
    ' サーバーアドレス
    Private Sub ctlServerAddress_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlServerAddress)
    End Sub
    ' 検索ベース1
    Private Sub ctlSearchBase_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlSearchBase)
    End Sub
    ' 検索ベース2
    Private Sub ctlSearchBase2_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlSearchBase2)
    End Sub
    ' 検索ベース3
    Private Sub ctlSearchBase3_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlSearchBase3)
    End Sub
    ' 検索属性
    Private Sub ctlSearchAttribute_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlSearchAttribute)
    End Sub
    ' SSLを使用して接続する
    Private Sub ctlSslOn_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlSslOn)
    End Sub
    ' 証明書の検証 
    Private Sub ctlVerificationStrength_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlVerificationStrength)
    End Sub
    ' Port番号
    Private Sub ctlPortNo_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlPortNo)
    End Sub
    ' LDAPサーバーにログインするユーザー
    Private Sub ctlLdapUser_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlLdapUser)
    End Sub
    ' referral追従を行う
    Private Sub ctlReferral_DataChanged(sender As Object, e As EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlReferral)
    End Sub

    ''' <summary>
    ''' UserControl Handler Removed
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RemoveHandlerProcess()
        ' 基本設定
        ' タイムアウト
        RemoveHandler Me.ctlTimeOut.DataChanged, AddressOf Me.ctlTimeOut_DataChanged

        '' 詳細設定
        ' サーバーアドレス
        RemoveHandler Me.ctlServerAddress.DataChanged, AddressOf Me.ctlServerAddress_DataChanged
        ' 検索ベース１
        RemoveHandler Me.ctlSearchBase.DataChanged, AddressOf Me.ctlSearchBase_DataChanged
        ' 検索ベース２
        RemoveHandler Me.ctlSearchBase2.DataChanged, AddressOf Me.ctlSearchBase2_DataChanged
        ' 検索ベース３
        RemoveHandler Me.ctlSearchBase3.DataChanged, AddressOf Me.ctlSearchBase3_DataChanged
        ' 検索属性
        RemoveHandler Me.ctlSearchAttribute.DataChanged, AddressOf Me.ctlSearchAttribute_DataChanged
        ' SSLを使用して接続する
        RemoveHandler Me.ctlSslOn.DataChanged, AddressOf Me.ctlSslOn_DataChanged
        ' 証明書の検証
        RemoveHandler Me.ctlVerificationStrength.DataChanged, AddressOf Me.ctlVerificationStrength_DataChanged
        ' Port番号
        RemoveHandler Me.ctlPortNo.DataChanged, AddressOf Me.ctlPortNo_DataChanged
        ' LDAPサーバーにログインするユーザー
        RemoveHandler Me.ctlLdapUser.DataChanged, AddressOf Me.ctlLdapUser_DataChanged
        ' referral追従を行う
        RemoveHandler Me.ctlReferral.DataChanged, AddressOf Me.ctlReferral_DataChanged
        ' 連携する外部認証サーバー
        RemoveHandler Me.ctlSynchronizedServer.DataChanged, AddressOf Me.ctlSynchronizedServer_DataChanged
    End Sub

    ''' <summary>
    ''' where data is changed process
    ''' </summary>
    ''' <param name="intListIndex"></param>
    ''' <param name="enmType"></param>
    ''' <remarks></remarks>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional ByVal IsNeedAllValidate As Boolean = True)

        ' strItemId starts empty and is read after Validator runs: a non-empty value triggers the
        ' error-row lookup and names the resource text for the result cell. intErrorIndex stays -1
        ' unless that lookup finds a row.
        Dim strItemId As String = ""
        Dim intErrorIndex As Integer = -1

        ' Every editor is copied back, not only the one that changed, so the validator and the
        ' equality check both see the full current setting.
        Me.GUIToObject(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.ServerSetting)

        ' A valid setting gets NO_TYPE when the whole print-easy object equals its DeviceDataB02
        ' copy, and ADD otherwise; a failed validation sets ERROR whatever the comparison would
        ' give.
        If KI_UTILITY.CPrintEasyAuthServerSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication, strItemId) = True Then

            If Me.SettingValueEquals = True Then
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.NO_TYPE
            Else
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ADD
            End If

        Else
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ERROR

            If strItemId <> "" Then
                ' GetErrorIndex takes the error item from
                ' KI_DEFINE.Validater.ErrorItem_AUTH_SETTING and turns it into a row index through
                ' the matching editor's Tag, or -1 when no row covers it.
                intErrorIndex = Me.GetErrorIndex()
            End If
        End If

        ' Skips the cell updates when no rows exist yet. When rows exist, only the edited row and
        ' the error row are rewritten; other rows keep the status text they already had.
        If lstSetting.Items.Count > 0 Then
            ' Status and result are cleared first so an earlier Update or Error mark on this row
            ' does not linger, and the value cell is re-read through GetDisplayValue.
            lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
            lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = Me.GetDisplayValue(enmType)        ' 本体取得時は基本的にディスプレイを表示を行う
            lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""

            ' 設定を行った文字色も変える
            Me.SetForeColor(lstSetting.Items(intListIndex), enmType)

            ' The error mark goes to whichever row owns the failing item, and that row need not be
            ' the one just edited.
            If intErrorIndex <> -1 Then
                lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = KI_RESOURCE.GetResource("EditMode_Error")
                lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = KI_RESOURCE.GetResource(strItemId)
            End If

            '差分の確認
            If intErrorIndex <> intListIndex Then
                ' A row just marked as failing never receives Update. Otherwise Update is set when
                ' the editor is enabled and its value differs from the baseline, and a disabled
                ' editor's row is left with an empty status.
                If lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text <> KI_RESOURCE.GetResource("EditMode_Error") Then

                    Dim xxxDisplayValues As String = Me.GetDefaultData(enmType)
                    Dim xxxDisplays As String = Me.GetDisplayData(enmType)

                    ' An enabled editor whose value equals the baseline keeps the empty status set
                    ' above.
                    If xxxDisplayValues <> xxxDisplays And Me.GetControl(enmType).Enabled Then
                        lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = KI_RESOURCE.GetResource("EditMode_Update")
                    ElseIf Me.GetControl(enmType).Enabled = False Then
                        lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                    End If
                End If
            End If

        End If

        ' The tree refresh runs after every change, whether or not validation passed, with both
        ' extra flags set to True.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True)

    End Sub

#End Region

#Region " ListView Item Click Process "
    ''' <summary>
    ''' リストクリック制御（機器設定）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With MultiSelect off there is at most one selected index. When the selection is cleared
        ' the count is 0, nothing is hidden, and the current editor stays visible.
        If lstSetting.SelectedIndices.Count > 0 Then
            Me.AllOff()
            ' The row's Tag, set to its TypeSetting in CreateViewSubItem, picks which editor to
            ' show after AllOff has hidden them all.
            Select Case DirectCast(lstSetting.Items(lstSetting.SelectedIndices(0)).Tag, TypeSetting)
                ' タイムアウト
                Case TypeSetting.ctlTimeOut
                    Me.ctlTimeOut.Visible = True

                    ' サーバーアドレス
                Case TypeSetting.ctlServerAddress
                    Me.ctlServerAddress.Visible = True

                    ' 検索ベース１
                Case TypeSetting.ctlSearchBase
                    Me.ctlSearchBase.Visible = True

                    ' 検索ベース２
                Case TypeSetting.ctlSearchBase2
                    Me.ctlSearchBase2.Visible = True

                    ' 検索ベース３
                Case TypeSetting.ctlSearchBase3
                    Me.ctlSearchBase3.Visible = True

                    ' 検索属性
                Case TypeSetting.ctlSearchAttribute
                    Me.ctlSearchAttribute.Visible = True

                    ' SSLを使用して接続する
                Case TypeSetting.ctlSslOn
                    Me.ctlSslOn.Visible = True

                    ' 証明書の検証
                Case TypeSetting.ctlVerificationStrength
                    Me.ctlVerificationStrength.Visible = True

                    ' Port番号
                Case TypeSetting.ctlPortNo
                    Me.ctlPortNo.Visible = True

                    ' LDAPサーバーにログインするユーザー
                Case TypeSetting.ctlLdapUser
                    Me.ctlLdapUser.Visible = True

                    ' referral追従を行う
                Case TypeSetting.ctlReferral
                    Me.ctlReferral.Visible = True

                    ' 連携する外部認証サーバー
                Case TypeSetting.ctlSynchronizedServer
                    ' On each selection the server list is reassigned from the device's
                    ' ServerGroupSetting and ChangeEditStats runs before the editor is shown, so
                    ' the editor reflects the list held in DeviceData at that moment.
                    Me.ctlSynchronizedServer.AuthServerList = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                    Me.ctlSynchronizedServer.ChangeEditStats()
                    Me.ctlSynchronizedServer.Visible = True
            End Select
        End If
    End Sub

#End Region

#Region " DataTransfer Process "

    ''' <summary>
    ''' Get GUI Setting Value
    ''' </summary>
    ''' <param name="objPrintEasyAuthServerSetting"></param>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByVal objPrintEasyAuthServerSetting As DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthServerSetting)

        ' Copies every editor into the given server setting object, which DataChengedProcess
        ' passes from DeviceData, so that object is changed in place. The same three work
        ' variables are reused for each setting in turn.
        Dim strWork As String = ""
        Dim blnChk As Boolean = False
        Dim blnChk2 As Boolean = False

        '基本設定
        ' タイムアウト
        Me.ctlTimeOut.GetData(strWork)
        objPrintEasyAuthServerSetting.TimeOut = strWork

        ' サーバーアドレス
        Me.ctlServerAddress.GetData(strWork)
        objPrintEasyAuthServerSetting.ServerAddress = strWork

        ' 検索ベース１
        Me.ctlSearchBase.GetData(blnChk, blnChk2, strWork)
        objPrintEasyAuthServerSetting.SearchBase = strWork
        ' The editor's first flag maps to "EntireTree" and its absence to "OneHierarchy"; blnChk2
        ' is filled but not written to the object.
        If blnChk = True Then
            objPrintEasyAuthServerSetting.SearchRange = "EntireTree"
        Else
            objPrintEasyAuthServerSetting.SearchRange = "OneHierarchy"
        End If

        ' 検索ベース2 
        Me.ctlSearchBase2.GetData(blnChk, blnChk2, strWork)
        objPrintEasyAuthServerSetting.SearchBase2 = strWork
        If blnChk = True Then
            objPrintEasyAuthServerSetting.SearchRange2 = "EntireTree"
        Else
            objPrintEasyAuthServerSetting.SearchRange2 = "OneHierarchy"
        End If

        ' 検索ベース3
        Me.ctlSearchBase3.GetData(blnChk, blnChk2, strWork)
        objPrintEasyAuthServerSetting.SearchBase3 = strWork
        If blnChk = True Then
            objPrintEasyAuthServerSetting.SearchRange3 = "EntireTree"
        Else
            objPrintEasyAuthServerSetting.SearchRange3 = "OneHierarchy"
        End If
        ' 検索属性
        Me.ctlSearchAttribute.GetData(strWork)
        objPrintEasyAuthServerSetting.SearchAttribute = strWork

        ' SSLを使用して接続する
        Me.ctlSslOn.GetData(blnChk, strWork)
        objPrintEasyAuthServerSetting.IsSslOn = blnChk
        ' The SSL port is written only when SSL is on. Turning SSL off keeps the last stored
        ' SslPortNo, and GetDefaultData also leaves the port out in that case.
        If objPrintEasyAuthServerSetting.IsSslOn = True Then
            objPrintEasyAuthServerSetting.SslPortNo = strWork
        End If

        ' 証明書の検証
        Dim flgIsExpirationDate As Boolean = objPrintEasyAuthServerSetting.VerificationStrength.IsExpirationDate
        ' The five flags are seeded from the object before ctlVerificationStrength.GetData and
        ' copied back afterwards, so a flag the call leaves untouched keeps its stored value.
        Dim flgIsCN As Boolean = objPrintEasyAuthServerSetting.VerificationStrength.IsCN
        Dim flgIsKeyDirections As Boolean = objPrintEasyAuthServerSetting.VerificationStrength.IsKeyDirections
        Dim flgIsChain As Boolean = objPrintEasyAuthServerSetting.VerificationStrength.IsChain
        Dim flgIsLapseConfirmation As Boolean = objPrintEasyAuthServerSetting.VerificationStrength.IsLapseConfirmation
        Me.ctlVerificationStrength.GetData(flgIsExpirationDate, flgIsCN, flgIsKeyDirections, flgIsChain, flgIsLapseConfirmation)
        objPrintEasyAuthServerSetting.VerificationStrength.IsExpirationDate = flgIsExpirationDate
        objPrintEasyAuthServerSetting.VerificationStrength.IsCN = flgIsCN
        objPrintEasyAuthServerSetting.VerificationStrength.IsKeyDirections = flgIsKeyDirections
        objPrintEasyAuthServerSetting.VerificationStrength.IsChain = flgIsChain
        objPrintEasyAuthServerSetting.VerificationStrength.IsLapseConfirmation = flgIsLapseConfirmation

        ' Port番号
        Me.ctlPortNo.GetData(strWork)
        objPrintEasyAuthServerSetting.PortNo = strWork

        ' LDAPサーバーにログインするユーザー
        ' 認証方式 ログイン名 パスワード ドメイン名
        Me.ctlLdapUser.GetData(objPrintEasyAuthServerSetting.LdapUser, objPrintEasyAuthServerSetting.AuthenticationMethod)
        ' referral追従を行う
        Me.ctlReferral.GetData(blnChk)
        objPrintEasyAuthServerSetting.IsReferral = blnChk
        ' 連携する外部認証サーバー
        Me.ctlSynchronizedServer.GetData(strWork)
        objPrintEasyAuthServerSetting.SynchronizedServer = strWork
    End Sub

    ''' <summary>
    ''' Check if setting value equals to default value
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SettingValueEquals() As Boolean
        ' Relies on the Equals of the print-easy authentication object to compare the edited
        ' DeviceData copy with the DeviceDataB02 copy; the result picks NO_TYPE or ADD in
        ' DataChengedProcess.
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication) = False Then
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' GUI を 最新の設定情報に更新
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Refresh2Temp()
        '連携する外部認証サーバー
        Me.ctlSynchronizedServer.SetData(System.Convert.ToString(0))
    End Sub

    ''' <summary>
    ''' 連携する外部認証サーバー初期初期化時のみ実行
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetEnabled()
        ' Only refreshes the synchronized-server editor's edit state; the same call also runs
        ' whenever that row is selected.
        Me.ctlSynchronizedServer.ChangeEditStats()
    End Sub

#End Region


    ''' <summary>
    ''' Validation
    ''' </summary>
    ''' <returns>Total Error Index in TreeView</returns>
    ''' <remarks></remarks>
    Private Function GetErrorIndex() As Integer
        ' Looks up the row for the error item held in KI_DEFINE.Validater.ErrorItem_AUTH_SETTING
        ' through the overload below.
        Return GetErrorIndex(KI_DEFINE.Validater.ErrorItem_AUTH_SETTING)
    End Function

    ''' <summary>
    ''' Validation
    ''' </summary>
    ''' <param name="objSecurityErrorItemList"></param>
    ''' <returns>Validation Error</returns>
    ''' <remarks></remarks>
    Private Function GetErrorIndex(ByVal objSecurityErrorItemList As KI_DEFINE.Constant.Fixed.AUTH_SETTING) As Integer

        ' -1 means no row covers the item, and DataChengedProcess then marks no row as failing.
        GetErrorIndex = -1
        Select Case objSecurityErrorItemList

            ' 基本設定
            ' 詳細設定
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_TimeOut
                ' Tags hold the row index as a string. Before InitForm they are Nothing, and
                ' Convert.ToInt32(Nothing) gives 0, which points at the first row.
                GetErrorIndex = Convert.ToInt32(ctlTimeOut.Tag)
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_ServerAddress
                GetErrorIndex = Convert.ToInt32(ctlServerAddress.Tag)
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SearchBase
                GetErrorIndex = Convert.ToInt32(ctlSearchBase.Tag)
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SearchBase2
                GetErrorIndex = Convert.ToInt32(ctlSearchBase2.Tag)
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SearchBase3
                GetErrorIndex = Convert.ToInt32(ctlSearchBase3.Tag)
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SearchAttribute
                GetErrorIndex = Convert.ToInt32(ctlSearchAttribute.Tag)
            ' Both the SSL switch and the SSL port report to the single SSL row, because one
            ' editor handles both values.
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SslOn, _
                 KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SslPortNo
                GetErrorIndex = Convert.ToInt32(ctlSslOn.Tag)
            ' An error on any of the five certificate checks maps to the one verification row.
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_ExpirationDate, _
                 KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_CN, _
                 KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_KeyDirections, _
                 KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_Chain, _
                 KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_VerificationStrength_LapseConfirmation
                GetErrorIndex = Convert.ToInt32(ctlVerificationStrength.Tag)
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_PortNo
                GetErrorIndex = Convert.ToInt32(ctlPortNo.Tag)
            ' Method, user name, password and domain name errors all land on the LDAP user row.
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_AuthenticationMethod, _
                     KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_User, _
                     KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_Password, _
                     KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_DomainName
                GetErrorIndex = Convert.ToInt32(ctlLdapUser.Tag)
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_Referral
                GetErrorIndex = Convert.ToInt32(ctlReferral.Tag)
            Case KI_AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SynchronizedServer
                GetErrorIndex = Convert.ToInt32(ctlSynchronizedServer.Tag)

        End Select

    End Function

    ''' <summary>
    ''' Handles the synchronized-server editor like the other DataChanged handlers, reading its row
    ''' index (11 after InitForm) from the Tag; AddHandlerProcess and RemoveHandlerProcess attach
    ''' and detach it along with the rest.
    ''' </summary>
    Private Sub ctlSynchronizedServer_DataChanged(sender As System.Object, e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlSynchronizedServer)
    End Sub

End Class
End Namespace
