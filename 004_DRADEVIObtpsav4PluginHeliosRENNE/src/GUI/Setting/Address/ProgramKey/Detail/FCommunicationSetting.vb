' Provides a dialog that edits the communication settings of a program key: e-mail notification,
' file name, e-mail title and body, attachment method, and the fax F-code, password and timer
' options. When the form loads, the fields of the edit key are copied into detail controls, and a
' list view gets one row per visible setting. Each row's index is stored in its control's Tag, so
' the change handlers, error display and focus code can find the row again. On OK, the controls
' are written back into the edit key, which is then validated field by field and against
' disable-combination rules before the dialog returns OK. The caller must set EditProgramKey and
' OriginalProgramKey before the form loads, because the Load path reads both.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed

Namespace GUI.Setting.Address.ProgramKey.Detail
Public Class FCommunicationSetting

#Region " Const "
    ''' <summary>
    ''' Subtracted from the list width before the columns are sized, so the five columns fit beside
    ''' a vertical scroll bar without needing a horizontal one.
    ''' </summary>
    Private Const SCROLLBAR_WIDTH As Integer = 22

    ''' <summary>
    ''' Sub-item indexes of a list row; index 0 is the row's own text. They must match the order in
    ''' which CreateViewSubItem adds the sub-items.
    ''' </summary>
    Private Const COLUMN_STATUS As Integer = 0
    Private Const COLUMN_SUBJECT As Integer = 1
    Private Const COLUMN_ITEM As Integer = 2
    Private Const COLUMN_VALUE As Integer = 3
    Private Const COLUMN_RESULT As Integer = 4

#End Region

#Region " Field "
    ''' <summary>
    ''' The key that GUIToObject writes into and that validation and the combination check inspect;
    ''' the error routing also reads its password flag.
    ''' </summary>
    Private myEditProgramKey As DataObjectV719.Device.Address.CProgramKey
    ''' <summary>
    ''' Baseline used only to decide whether a row shows the update status; its values are rendered
    ''' through the same controls so they can be compared with the current values.
    ''' </summary>
    Private myOriginalProgramKey As DataObjectV719.Device.Address.CProgramKey
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV719.CDevice
    ''' <summary>
    ''' Index that the next list row will get. It is reset at the start of InitForm and incremented
    ''' once per row, so row n records n in its control's Tag.
    ''' </summary>
    Private myListIndex As Integer

    Private myMessageBox As Library.CMessageBox

#End Region

#Region " Constructors/Destructor "

    ''' <summary>
    ''' The parameter info must not be Nothing, because initialisation reads its message box title
    ''' and help folder straight away.
    ''' </summary>
    Public Sub New( _
        ByVal _Parent As Form, _
        ByVal _ParameterInfo As CParameterInfo, _
        ByVal _DeviceInfo As DataObjectV719.CDevice)

        'この呼び出しは、Windowsフォーム デザイナで必要です。
        InitializeComponent()

        ' Only layout and control setup happen here; no program key data is read until the Load
        ' handler runs, so the key properties may still be assigned after construction.
        myInit(_Parent, _ParameterInfo, _DeviceInfo)

    End Sub

#End Region

#Region " Properties "

    ''' <summary>
    ''' Must be assigned before the form loads; ObjectToGUI and Enable4EmailAttachmentFileSetting
    ''' read it. On OK the same object holds the user's edits.
    ''' </summary>
    Public Property EditProgramKey() As DataObjectV719.Device.Address.CProgramKey
        Get
            Return myEditProgramKey
        End Get
        Set(ByVal Value As DataObjectV719.Device.Address.CProgramKey)
            myEditProgramKey = Value
        End Set
    End Property

    ''' <summary>
    ''' Read only by GetDefaultData to build comparison values, so it must be set before the rows
    ''' are created at load time.
    ''' </summary>
    Public Property OriginalProgramKey() As DataObjectV719.Device.Address.CProgramKey
        Get
            Return myOriginalProgramKey
        End Get
        Set(ByVal Value As DataObjectV719.Device.Address.CProgramKey)
            myOriginalProgramKey = Value
        End Set
    End Property

#End Region

#Region " Init "

    ''' <summary>
    ''' Order matters: the message box and form style need the parameter info, the controls are set
    ''' up and docked before the list columns are built, and the combination error area starts
    ''' hidden until a failed OK shows it.
    ''' </summary>
    Private Sub myInit( _
        ByVal _Parent As Form, _
        ByVal _ParameterInfo As CParameterInfo, _
        ByVal _DeviceInfo As DataObjectV719.CDevice)

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        '座標を設定する
        Library.CFormUtility.SetFormStyle(Me, _
                                      Library.CFormUtility.FormSizeType.Size_600_440, _
                                      btnOK, _
                                      btnCancel, _
                                      Nothing, _
                                      Me.ttpScanSetting, _
                                      Me.hlpScanSetting, _
                                      myParameterInfo.HelpFolderPath, _
                                      True, _
                                      False, _
                                      True)

        ' Places this dialog relative to the parent form passed to the constructor.
        Library.CFormUtility.SetFormPosition(_Parent, Me)

        'Controlの初期化を行なう
        InitControl()

        ' Docks every detail control to fill its container; they overlap in the same area, and the
        ' list selection handler keeps just one visible.
        AllInitialize()

        'LisetViewを初期化
        InitListView(SCROLLBAR_WIDTH)

        ' Hides both the combination error text box and its splitter, so the detail area uses the
        ' full height until an error occurs.
        VisibleCombinationErrorList(False)

    End Sub

    ''' <summary>
    ''' Supplies each detail control with its validation definition, input type, required-field
    ''' label and shared tooltip; the data itself is loaded later in ObjectToGUI.
    ''' </summary>
    Private Sub InitControl()

        '通信設定を行なう－ラジオボタン
        GUI.UserComponent.CRadioButton.InitControl(Me.rdoEntryOn_Acs, Me.ttpScanSetting)
        ' Each radio button is given the shared tooltip; their checked state is set later from the
        ' key's communication flag.
        GUI.UserComponent.CRadioButton.InitControl(Me.rdoEntryFalse_Acs, Me.ttpScanSetting)

        'E-Mail通知先設定する
        ctlEmail.InitControl( _
            Define.Validater.DefAddress_ProgramKey.SendConfiguration.NotificationMode.EmailMode.ToInfo, _
            GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
            Me.lblNecessary, _
            Me.ttpScanSetting)

        'ファイル名
        ctlFileName.InitControl( _
            Define.Validater.DefAddress_ProgramKey.JobCommonConfiguration.JobInfo.JobName, _
            GUI.UserComponent.PsaInputText.ControlType.All, _
            Me.lblNecessary, _
            Me.ttpScanSetting)

        'E-Mailタイトル
        ctlEmailTitle.InitControl()

        'E-Mail本文
        ctlEmailContent.InitControl()

        'E-Mailへのファイルの添付方法を設定します。
        ctlAttachmentFileSetting.InitControl( _
                                                myParameterInfo, _
                                                "MultiFile", _
                                                "PerFile", _
                                                Me.ttpScanSetting)

        'クイックメモリ
        ctlQuickSend.InitControl(Me.ttpScanSetting)

        'ポーリング送信
        ctlPollingSend.InitControl(Me.ttpScanSetting)

        'Fコード
        ctlFCode.InitControl( _
            Define.Validater.DefAddress_ProgramKey.FaxConfiguration.FaxSendMode, _
            Me.lblNecessary, _
            Me.ttpScanSetting)

        'パスワード
        'PWD指定のチェックボックス有
        ctlPasswordSend.InitControl( _
            Define.Validater.DefAddress_ProgramKey.FaxConfiguration.FaxSendMode.TxPWD, _
            GUI.UserComponent.PsaInputText.ControlType.Password, _
            Me.lblNecessary, _
            Me.ttpScanSetting)
        '文字列の右端に [*] を付ける
        ctlPasswordSend.LabelText = ctlPasswordSend.LabelText.Insert(ctlPasswordSend.LabelText.Length - 1, "*")

        'タイマー設定
        ctlTime.InitControl( _
            Define.Validater.DefAddress_ProgramKey.FaxConfiguration.FaxSendMode.Timer, _
            Me.ttpScanSetting)
    End Sub

    ''' <summary>
    ''' Builds the five columns as fixed shares of the usable width: 10%, 10%, 15% and 30%, with the
    ''' result column taking whatever remains. For a 622-pixel list and a 22-pixel scroll bar: 600
    ''' gives 60, 60, 90 and 180, and the result column gets 600 - 390 = 210, so the widths always
    ''' add up to the usable width despite rounding.
    ''' </summary>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)

        ' Converted to Double so that the percentage products are not computed in integer
        ' arithmetic; Convert.ToInt32 then rounds each one.
        Dim lngWidth As Double = Convert.ToDouble(Me.lstSetting.Width - intScrollBarWidth)
        Dim STATUS_WIDTH As Integer = Convert.ToInt32(lngWidth * 0.1)
        Dim SUBJECT_WIDTH As Integer = Convert.ToInt32(lngWidth * 0.1)
        Dim ITEM_WIDTH As Integer = Convert.ToInt32(lngWidth * 0.15)
        Dim VALUE_WIDTH As Integer = Convert.ToInt32(lngWidth * 0.3)
        ' Taking the remainder instead of a fifth percentage absorbs the rounding error of the
        ' other four columns.
        Dim RESULT_WIDTH As Integer = Convert.ToInt32(lngWidth) - _
            (STATUS_WIDTH + SUBJECT_WIDTH + ITEM_WIDTH + VALUE_WIDTH)

        ' BeginUpdate and EndUpdate bracket all property and column changes, so the list repaints
        ' once.
        Me.lstSetting.BeginUpdate()

        Me.lstSetting.View = View.Details                           'View
        Me.lstSetting.MultiSelect = False                           '複数選択を許可しない
        Me.lstSetting.GridLines = True                              '罫線あり
        Me.lstSetting.CheckBoxes = False                            'チェックボックスなし
        Me.lstSetting.HideSelection = False                         '選択されていない場合でも選択した状態を描画する
        Me.lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable  'ヘッダー非クリック
        Me.lstSetting.FullRowSelect = True                          '行全体選択
        Me.lstSetting.HoverSelection = False                        'ホバー選択をしない

        Me.lstSetting.Columns.Add(GetResource("ColumnName_Status"), STATUS_WIDTH, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(GetResource("ColumnName_Subject"), SUBJECT_WIDTH, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(GetResource("ColumnName_Item"), ITEM_WIDTH, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(GetResource("ColumnName_Value"), VALUE_WIDTH, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(GetResource("ColumnName_Result"), RESULT_WIDTH, HorizontalAlignment.Left)

        Me.lstSetting.EndUpdate()

    End Sub

    ''' <summary>
    ''' Looks up a resource string by key, passing empty strings for the two extra arguments of
    ''' CResource.GetResource.
    ''' </summary>
    Private Function GetResource(ByVal strResource As String) As String

        Return Library.CResource.GetResource(strResource, "", "")

    End Function

    ''' <summary>
    ''' Rebuilds the list rows in a fixed order (common rows, then fax rows), so row indexes and
    ''' Tags agree only if the counter is reset before the first row.
    ''' </summary>
    Private Sub InitForm()

        '環境を初期化するときは最初にここ
        myListIndex = 0

        '共通
        DispCommonSetting()

        'FAX
        DispFaxSetting()

    End Sub

    ''' <summary>
    ''' Always adds these five rows in this order, so they take indexes 0 to 4, and any fax rows
    ''' follow from index 5.
    ''' </summary>
    Private Sub DispCommonSetting()
        Dim strSubject As String = GetResource("ColumnTitleName_Common")
        CreateViewSubItem(strSubject, GetResource("ColumnName_EmailDest"), CConst.TypeProgramKey.ctlEmail)
        CreateViewSubItem(strSubject, GetResource("ColumnName_FileName"), CConst.TypeProgramKey.ctlFileName)
        CreateViewSubItem(strSubject, GetResource("ColumnName_EmailTitle"), CConst.TypeProgramKey.ctlEmailTitle)
        CreateViewSubItem(strSubject, GetResource("ColumnName_EmailContent"), CConst.TypeProgramKey.ctlEmailContent)
        CreateViewSubItem(strSubject, GetResource("ColumnName_AttachmentFileSetting"), CConst.TypeProgramKey.ctlAttachmentFileSetting)
    End Sub

    ''' <summary>
    ''' The fax rows depend on the send mode and on whether the device supports prefix/suffix. For
    ''' FAX, I_FAX and I_FAX_MANUAL without prefix/suffix support, the F-code, password and timer
    ''' rows are all added. For FAX_CentralManagement, only the timer row is added. With
    ''' prefix/suffix support, no fax row is added.
    ''' </summary>
    Private Sub DispFaxSetting()
        Dim strSubject As String = GetResource("ColumnTitleName_Fax")
        ' WhatIsMySendMode is evaluated separately for each Select, and the two case lists differ
        ' only by FAX_CentralManagement.
        Select Case myEditProgramKey.WhatIsMySendMode()
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.FAX, _
                 DataObjectV719.Device.Common.CEnumDefine.SendModeType.I_FAX, _
                 DataObjectV719.Device.Common.CEnumDefine.SendModeType.I_FAX_MANUAL
                If myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo) = False Then
                    CreateViewSubItem(strSubject, GetResource("ColumnName_FCode"), CConst.TypeProgramKey.ctlFCode)
                    CreateViewSubItem(strSubject, GetResource("ColumnName_FCodePassWord"), CConst.TypeProgramKey.ctlPassWordSend)
                End If
        End Select

        Select Case myEditProgramKey.WhatIsMySendMode()
            Case DataObjectV719.Device.Common.CEnumDefine.SendModeType.FAX, _
                DataObjectV719.Device.Common.CEnumDefine.SendModeType.I_FAX, _
                DataObjectV719.Device.Common.CEnumDefine.SendModeType.FAX_CentralManagement, _
                DataObjectV719.Device.Common.CEnumDefine.SendModeType.I_FAX_MANUAL
                If myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo) = False Then
                    CreateViewSubItem(strSubject, GetResource("ColumnName_TimeSend"), CConst.TypeProgramKey.ctlTime)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Builds one list row from the control's current state. The status column compares the
    ''' control's value with the original key's value, the value column shows the control's display
    ''' text, and the result column starts empty until validation fills it.
    ''' </summary>
    Private Sub CreateViewSubItem( _
        ByVal strTitle As String, _
        ByVal strName As String, _
        ByVal enmType As CConst.TypeProgramKey)

        Dim strValue As String = GetDisplayData(enmType)
        Dim strDefaultValue As String = GetDefaultData(enmType)
        Dim strDisplayValue As String = GetDisplayValue(enmType)

        ' ListViewItems.Add returns the new item, whose text becomes sub-item 0, the status
        ' column.
        Dim lsvSetting As ListViewItem = Me.lstSetting.Items.Add(GetEditMode(strValue, strDefaultValue))
        lsvSetting.SubItems.Add(strTitle)
        lsvSetting.SubItems.Add(strName)
        lsvSetting.SubItems.Add(strDisplayValue)
        lsvSetting.SubItems.Add("")

        ' The enum value stored in the row's Tag lets the selection handler decide which detail
        ' control to show, and lets SetEnableListItem find the attachment row by the enum member's
        ' name.
        lsvSetting.Tag = enmType

        'ListViewのListIndexをグローバル項目(Tag)に設定
        Me.GetControl(enmType).Tag = myListIndex.ToString()

        myListIndex += 1
    End Sub

    ''' <summary>
    ''' Maps each setting type to its detail control; any other value returns Nothing.
    ''' </summary>
    Public Function GetControl(ByVal enmType As CConst.TypeProgramKey) As Control
        Select Case enmType
            Case CConst.TypeProgramKey.ctlEmail
                Return ctlEmail
            Case CConst.TypeProgramKey.ctlFileName
                Return ctlFileName
            Case CConst.TypeProgramKey.ctlEmailTitle
                Return ctlEmailTitle
            Case CConst.TypeProgramKey.ctlEmailContent
                Return ctlEmailContent
            Case CConst.TypeProgramKey.ctlAttachmentFileSetting
                Return ctlAttachmentFileSetting
            Case CConst.TypeProgramKey.ctlQuickSend
                Return ctlQuickSend
            Case CConst.TypeProgramKey.ctlIdSend
                Return ctlIdSend
            Case CConst.TypeProgramKey.ctlPollingSend
                Return ctlPollingSend
            Case CConst.TypeProgramKey.ctlFCode
                Return ctlFCode
            Case CConst.TypeProgramKey.ctlPassWordSend
                Return ctlPasswordSend
            Case CConst.TypeProgramKey.ctlTime
                Return ctlTime
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Order is significant. The controls receive their data first, because InitForm builds each
    ''' row from the controls' current values and text. Then the radio buttons and enabled state are
    ''' set, which needs the rows to exist. The DataChanged handlers are attached last, because they
    ''' read the row index from each control's Tag, which InitForm has just written.
    ''' </summary>
    Private Sub ObjectToGUI()


        ' InitCombo has an empty body in this class, so this call does nothing.
        InitCombo()

        'E-Mail通知先設定する
        ctlEmail.SetData( _
            myEditProgramKey.SendConfiguration.NotificationMode.IsNotification, _
            myEditProgramKey.SendConfiguration.NotificationMode.EmailMode.ToInfo)

        'E-Mailタイトル
        ctlEmailTitle.SetData( _
            myEditProgramKey.SendConfiguration.EmailInfo.SubjectNo, _
            myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList)

        'E-Mail本文
        ctlEmailContent.SetData( _
            myEditProgramKey.SendConfiguration.EmailInfo.ContentsNo, _
            myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList)

        'E-Mailへのファイルの添付方法を設定します。
        ctlAttachmentFileSetting.SetData( _
            myEditProgramKey.SendConfiguration.EmailInfo.AttachmentFileSetting)

        'ファイル名
        ctlFileName.SetData( _
            myEditProgramKey.JobCommonConfiguration.JobInfo.JobName)

        'クイックメモリ
        ctlQuickSend.SetData(myEditProgramKey.FaxConfiguration.FaxSendMode.IsQuickSend)

        ctlIdSend.SetData(myEditProgramKey.FaxConfiguration.FaxSendMode.IsIdSend)

        'ポーリング送信
        ctlPollingSend.SetData(myEditProgramKey.FaxConfiguration.FaxSendMode.IsPollingSend)

        'パスワード
        If myEditProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend = True Then
            ' The password text is loaded only while password sending is on. The F-code block
            ' below shares the same TxPWD field, so each control receives the password only when
            ' its own flag is set.
            ctlPasswordSend.SetData( _
                myEditProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend, _
                myEditProgramKey.FaxConfiguration.FaxSendMode.TxPWD)
        Else
            ctlPasswordSend.SetData(myEditProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend, "")
        End If

        'Fコード
        If myEditProgramKey.FaxConfiguration.FaxSendMode.IsFCode = True Then
            ' When F-code is off, the sub-address is still passed through, but the password is
            ' given as empty.
            ctlFCode.SetData( _
                myEditProgramKey.FaxConfiguration.FaxSendMode.IsFCode, _
                myEditProgramKey.FaxConfiguration.FaxSendMode.TxSUB, _
                myEditProgramKey.FaxConfiguration.FaxSendMode.TxPWD)
        Else
            ctlFCode.SetData( _
                myEditProgramKey.FaxConfiguration.FaxSendMode.IsFCode, _
                myEditProgramKey.FaxConfiguration.FaxSendMode.TxSUB, "")
        End If

        'タイマー
        ctlTime.SetData( _
            myEditProgramKey.FaxConfiguration.FaxSendMode.Timer.IsEnable, _
            myEditProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Hour, _
            myEditProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Minute)

        ' Rows are rebuilt only after every control holds the key's data, so the value and status
        ' columns reflect the loaded state.
        Me.InitForm()

        ' The two radio buttons always receive opposite values from the same flag.
        Me.rdoEntryOn_Acs.Checked = myEditProgramKey.IsEnableCommunicationSetting
        Me.rdoEntryFalse_Acs.Checked = Not myEditProgramKey.IsEnableCommunicationSetting

        ' Applies the same flag to the list styling and to the attachment-setting control, the
        ' same way the radio-button handlers do later.
        Me.SetEnableSetting(myEditProgramKey.IsEnableCommunicationSetting)
        Me.SetControlEnable4EmailAttachmentFileSetting(myEditProgramKey.IsEnableCommunicationSetting)

        '送信方法がFAX（D-Command）のときは通信設定のON/OFFは選択させない
        If myEditProgramKey.WhatIsMySendMode = DataObjectV719.Device.Common.CEnumDefine.SendModeType.FAX Then
            rdoEntryOn_Acs.Visible = False
            rdoEntryFalse_Acs.Visible = False
        Else
            rdoEntryOn_Acs.Visible = True
            rdoEntryFalse_Acs.Visible = True
        End If

        ' Attaches the DataChanged handlers. Each call to ObjectToGUI adds another set.
        AddHandlerProcess()

    End Sub

    ''' <summary>
    ''' Enabled: the list is drawn with normal window colours, and the first row is selected if
    ''' nothing is. Disabled: grey colours, no grid lines, and the current selection is removed. The
    ''' title, list and detail panel are then enabled or disabled together.
    ''' </summary>
    Private Sub SetEnableSetting(ByVal blnEnabled As Boolean)
        If blnEnabled = True Then
            Me.lstSetting.BackColor = System.Drawing.SystemColors.Window
            Me.lstSetting.ForeColor = System.Drawing.SystemColors.WindowText
            Me.lstSetting.GridLines = True

            If (Me.lstSetting.Items.Count > 0) AndAlso (Me.lstSetting.SelectedItems.Count = 0) Then
                ' Selecting a row gives the detail panel a control to show when the settings
                ' become active again.
                Me.lstSetting.Items(0).Selected = True
            End If
        Else
            Me.lstSetting.BackColor = System.Drawing.SystemColors.Control
            Me.lstSetting.ForeColor = System.Drawing.SystemColors.ControlDark
            Me.lstSetting.GridLines = False

            If Me.lstSetting.SelectedItems.Count > 0 Then
                Me.lstSetting.SelectedItems(0).Selected = False
            Else
                Me.lstSetting.Items(0).Selected = True
            End If
        End If

        Me.lblTitle.Enabled = blnEnabled
        Me.lstSetting.Enabled = blnEnabled
        Me.pnlSetting.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Used when communication setting is switched off. It blanks the notification, title/body
    ''' numbers, job name, fax flags, sub-address, password and timer, so that no stale values
    ''' remain in the key. Title, body, hour and minute are reset to the text "0", not to an empty
    ''' string.
    ''' </summary>
    Private Sub InitObject(ByVal objEditProgramKey As DataObjectV719.Device.Address.CProgramKey)

        objEditProgramKey.SendConfiguration.NotificationMode.IsNotification = False
        objEditProgramKey.SendConfiguration.NotificationMode.EmailMode.ToInfo = ""

        objEditProgramKey.SendConfiguration.EmailInfo.SubjectNo = "0"
        objEditProgramKey.SendConfiguration.EmailInfo.ContentsNo = "0"

        objEditProgramKey.JobCommonConfiguration.JobInfo.JobName = ""

        objEditProgramKey.FaxConfiguration.FaxSendMode.IsQuickSend = False
        objEditProgramKey.FaxConfiguration.FaxSendMode.IsPollingSend = False
        objEditProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend = False
        objEditProgramKey.FaxConfiguration.FaxSendMode.IsFCode = False
        objEditProgramKey.FaxConfiguration.FaxSendMode.TxSUB = ""
        objEditProgramKey.FaxConfiguration.FaxSendMode.TxPWD = ""


        objEditProgramKey.FaxConfiguration.FaxSendMode.Timer.IsEnable = False
        objEditProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Hour = "0"
        objEditProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Minute = "0"

    End Sub


    ''' <summary>
    ''' Copies the control values into the given key. With the off radio checked, the key is cleared
    ''' with InitObject and nothing is read from the controls. Otherwise each control is read in
    ''' turn. The flags for notification, F-code, password and timer pass through local variables
    ''' that start with the key's current values and are stored back into the key afterwards.
    ''' </summary>
    Private Sub GUIToObject(ByVal objEditProgramKey As DataObjectV719.Device.Address.CProgramKey)
        Dim strPassword As String = ""

        'この場合は、あらかじめすべてクリアしておき、GUIから値を取得する
        '通信設定::無効
        If Me.rdoEntryFalse_Acs.Checked = True Then

            ' The flag is written before InitObject, and the early return skips all control reads,
            ' so any values still shown in the controls are discarded.
            objEditProgramKey.IsEnableCommunicationSetting = False
            InitObject(objEditProgramKey)

            Return
        End If

        '通信設定::有効
        objEditProgramKey.IsEnableCommunicationSetting = Me.rdoEntryOn_Acs.Checked

        ' The local starts with the key's current notification flag and is copied back into the
        ' key once ctlEmail.GetData has been called.
        Dim isTargetControlNotification As Boolean = objEditProgramKey.SendConfiguration.NotificationMode.IsNotification

        'E-Mail通知先設定する（通知するか／通知先）
        ctlEmail.GetData( _
            isTargetControlNotification, _
            objEditProgramKey.SendConfiguration.NotificationMode.EmailMode.ToInfo)
        objEditProgramKey.SendConfiguration.NotificationMode.IsNotification = isTargetControlNotification

        'E-Mailタイトル
        ctlEmailTitle.GetData(objEditProgramKey.SendConfiguration.EmailInfo.SubjectNo)

        'E-Mail本文
        ctlEmailContent.GetData(objEditProgramKey.SendConfiguration.EmailInfo.ContentsNo)

        'E-Mailへのファイルの添付方法を設定します。
        ctlAttachmentFileSetting.GetData(objEditProgramKey.SendConfiguration.EmailInfo.AttachmentFileSetting)

        'ファイル名
        ctlFileName.GetData(objEditProgramKey.JobCommonConfiguration.JobInfo.JobName)

        ' These three locals start with the key's current flags. The F-code and password ones are
        ' also tested before being stored back at the end of the method.
        Dim isTargetControlFCode As Boolean = objEditProgramKey.FaxConfiguration.FaxSendMode.IsFCode
        Dim isTargetControlPassWordSend As Boolean = objEditProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend
        Dim isTargetControlTimer As Boolean = objEditProgramKey.FaxConfiguration.FaxSendMode.Timer.IsEnable

        '各コントロールからオブジェクトへデータを設定する

        'クイックメモリ
        objEditProgramKey.FaxConfiguration.FaxSendMode.IsQuickSend = ctlQuickSend.GetData()

        'ID送信
        objEditProgramKey.FaxConfiguration.FaxSendMode.IsIdSend = ctlIdSend.GetData()
        'ポーリング送信
        objEditProgramKey.FaxConfiguration.FaxSendMode.IsPollingSend = ctlPollingSend.GetData()

        'Fコード
        ctlFCode.GetData(isTargetControlFCode, objEditProgramKey.FaxConfiguration.FaxSendMode.TxSUB, strPassword)
        ' The F-code control and the password control both write into the same TxPWD field. The
        ' flags are copied back from the locals only at the end of this method, so this test and
        ' the next one read the values just taken from the controls. When both are set, the password
        ' control's value is kept because it is written last.
        If isTargetControlFCode = True Then
            objEditProgramKey.FaxConfiguration.FaxSendMode.TxPWD = strPassword
        End If

        ' The same strPassword variable is reused; the write below runs only if the password flag
        ' read from the control is set.
        ctlPasswordSend.GetData(isTargetControlPassWordSend, strPassword)
        If isTargetControlPassWordSend = True Then
            objEditProgramKey.FaxConfiguration.FaxSendMode.TxPWD = strPassword
        End If

        'タイマー
        ctlTime.GetData( _
            isTargetControlTimer, _
            objEditProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Hour, _
            objEditProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Minute)

        ' The flags are stored only after both password writes, so the TxPWD decisions above use
        ' the values read from the controls, not the key's earlier flags.
        objEditProgramKey.FaxConfiguration.FaxSendMode.IsFCode = isTargetControlFCode
        objEditProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend = isTargetControlPassWordSend
        objEditProgramKey.FaxConfiguration.FaxSendMode.Timer.IsEnable = isTargetControlTimer
    End Sub

    ''' <summary>
    ''' Returns each control's comparison value. GetEditMode compares it with GetDefaultData for the
    ''' same type, and an unmatched type gives an empty string.
    ''' </summary>
    Public Function GetDisplayData(ByVal enmType As CConst.TypeProgramKey) As String
        Dim strValue As String = ""
        Select Case enmType
            Case CConst.TypeProgramKey.ctlEmail
                strValue = ctlEmail.GetValue()
            Case CConst.TypeProgramKey.ctlFileName
                strValue = ctlFileName.GetValue()
            Case CConst.TypeProgramKey.ctlEmailTitle
                strValue = ctlEmailTitle.GetValue()
            Case CConst.TypeProgramKey.ctlEmailContent
                strValue = ctlEmailContent.GetValue()
            Case CConst.TypeProgramKey.ctlAttachmentFileSetting
                strValue = ctlAttachmentFileSetting.GetValue()
            Case CConst.TypeProgramKey.ctlQuickSend
                strValue = ctlQuickSend.GetValue()
            Case CConst.TypeProgramKey.ctlIdSend
                strValue = ctlIdSend.GetValue()
            Case CConst.TypeProgramKey.ctlPollingSend
                strValue = ctlPollingSend.GetValue()
            Case CConst.TypeProgramKey.ctlFCode
                strValue = ctlFCode.GetValue()
            Case CConst.TypeProgramKey.ctlPassWordSend
                strValue = ctlPasswordSend.GetValue()
            Case CConst.TypeProgramKey.ctlTime
                strValue = ctlTime.GetValue()
        End Select
        Return strValue
    End Function

    ''' <summary>
    ''' Builds the original key's value in the same shape GetDisplayData returns, so the two strings
    ''' can be compared. Composite settings (e-mail, F-code, password, timer) are combined by the
    ''' control's own CreateValueList. Plain fields are returned as they are, and the fax booleans
    ''' become text with Convert.ToString.
    ''' </summary>
    Private Function GetDefaultData(ByVal enmType As CConst.TypeProgramKey) As String
        Dim strValue As String = ""
        Select Case enmType
            Case CConst.TypeProgramKey.ctlEmail
                strValue = ctlEmail.CreateValueList( _
                    myOriginalProgramKey.SendConfiguration.NotificationMode.IsNotification, _
                    myOriginalProgramKey.SendConfiguration.NotificationMode.EmailMode.ToInfo)

            Case CConst.TypeProgramKey.ctlFileName
                strValue = myOriginalProgramKey.JobCommonConfiguration.JobInfo.JobName

            Case CConst.TypeProgramKey.ctlEmailTitle
                strValue = myOriginalProgramKey.SendConfiguration.EmailInfo.SubjectNo

            Case CConst.TypeProgramKey.ctlEmailContent
                strValue = myOriginalProgramKey.SendConfiguration.EmailInfo.ContentsNo

            Case CConst.TypeProgramKey.ctlAttachmentFileSetting
                strValue = myOriginalProgramKey.SendConfiguration.EmailInfo.AttachmentFileSetting

            Case CConst.TypeProgramKey.ctlQuickSend
                ' Convert.ToString on a Boolean gives "True" or "False".
                strValue = Convert.ToString(myOriginalProgramKey.FaxConfiguration.FaxSendMode.IsQuickSend)

            Case CConst.TypeProgramKey.ctlIdSend
                strValue = Convert.ToString(myOriginalProgramKey.FaxConfiguration.FaxSendMode.IsIdSend)

            Case CConst.TypeProgramKey.ctlPollingSend
                strValue = Convert.ToString(myOriginalProgramKey.FaxConfiguration.FaxSendMode.IsPollingSend)

            Case CConst.TypeProgramKey.ctlFCode
                ' The original TxPWD is passed here and in the password case below, because both
                ' settings read the same field of the key.
                strValue = ctlFCode.CreateValueList( _
                    myOriginalProgramKey.FaxConfiguration.FaxSendMode.IsFCode, _
                    myOriginalProgramKey.FaxConfiguration.FaxSendMode.TxSUB, _
                    myOriginalProgramKey.FaxConfiguration.FaxSendMode.TxPWD)

            Case CConst.TypeProgramKey.ctlPassWordSend
                strValue = ctlPasswordSend.CreateValueList( _
                    myOriginalProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend, _
                    myOriginalProgramKey.FaxConfiguration.FaxSendMode.TxPWD)

            Case CConst.TypeProgramKey.ctlTime
                strValue = ctlTime.CreateValueList( _
                    myOriginalProgramKey.FaxConfiguration.FaxSendMode.Timer.IsEnable, _
                    myOriginalProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Hour, _
                    myOriginalProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Minute)


        End Select
        Return strValue
    End Function

    ''' <summary>
    ''' Returns the human-readable text for the value column. The parameter info supplies the words
    ''' for on, off and "no setting", so the wording comes from the caller's resources.
    ''' </summary>
    Public Function GetDisplayValue(ByVal enmType As CConst.TypeProgramKey) As String
        Dim strValue As String = ""
        Select Case enmType
            Case CConst.TypeProgramKey.ctlEmail
                strValue = ctlEmail.GetText(myParameterInfo.MsgFuncNoSetting)

            Case CConst.TypeProgramKey.ctlFileName
                strValue = ctlFileName.GetText()

            Case CConst.TypeProgramKey.ctlEmailTitle
                strValue = ctlEmailTitle.GetText()

            Case CConst.TypeProgramKey.ctlEmailContent
                strValue = ctlEmailContent.GetText()

            Case CConst.TypeProgramKey.ctlAttachmentFileSetting
                strValue = ctlAttachmentFileSetting.GetText()

            Case CConst.TypeProgramKey.ctlQuickSend
                strValue = ctlQuickSend.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)

            Case CConst.TypeProgramKey.ctlIdSend
                strValue = ctlIdSend.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)

            Case CConst.TypeProgramKey.ctlPollingSend
                strValue = ctlPollingSend.GetText(myParameterInfo.MsgFuncON, myParameterInfo.MsgFuncOFF)

            Case CConst.TypeProgramKey.ctlFCode
                strValue = ctlFCode.GetText(myParameterInfo.MsgFuncOFF)

            Case CConst.TypeProgramKey.ctlPassWordSend
                strValue = ctlPasswordSend.GetText(myParameterInfo.MsgFuncOFF)

            Case CConst.TypeProgramKey.ctlTime
                strValue = ctlTime.GetText(myParameterInfo.MsgFuncNoSetting)

        End Select
        Return strValue
    End Function

    ''' <summary>
    ''' A row is marked as updated only when its current value differs from the original one. For
    ''' example, a job name still equal to the original gives an empty status, while any change
    ''' gives the EditMode_Update resource. If the comparison or lookup throws, the result is an
    ''' empty status.
    ''' </summary>
    Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
        Try
            If strValue = strDefaultValue Then
                Return ""
            Else
                Return GetResource("EditMode_Update")
            End If
        Catch
        End Try
        Return ""
    End Function

#End Region

#Region " List "
    ''' <summary>
    ''' Shows only the detail control that matches the selected row's Tag. Nothing changes when the
    ''' selection becomes empty, so the last shown control stays visible.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs)

        If lstSetting.SelectedIndices.Count > 0 Then
            ' Hides every detail control first, because they all fill the same area.
            AllOff()
            Select Case CType(Me.lstSetting.Items.Item(Me.lstSetting.SelectedIndices.Item(0)).Tag, CConst.TypeProgramKey)
                Case CConst.TypeProgramKey.ctlEmail
                    Me.ctlEmail.Visible = True
                Case CConst.TypeProgramKey.ctlFileName
                    Me.ctlFileName.Visible = True
                Case CConst.TypeProgramKey.ctlEmailTitle
                    Me.ctlEmailTitle.Visible = True
                Case CConst.TypeProgramKey.ctlEmailContent
                    Me.ctlEmailContent.Visible = True
                Case CConst.TypeProgramKey.ctlAttachmentFileSetting
                    Me.ctlAttachmentFileSetting.Visible = True
                Case CConst.TypeProgramKey.ctlQuickSend
                    Me.ctlQuickSend.Visible = True
                Case CConst.TypeProgramKey.ctlIdSend
                    Me.ctlIdSend.Visible = True
                Case CConst.TypeProgramKey.ctlPollingSend
                    Me.ctlPollingSend.Visible = True
                Case CConst.TypeProgramKey.ctlFCode
                    Me.ctlFCode.Visible = True
                    ' The F-code password box and the password-send control store their text in
                    ' the same TxPWD field. While password sending is checked, the F-code password
                    ' box is disabled and emptied here, so GUIToObject keeps the password
                    ' control's value.
                    Me.ctlFCode.txtPWD.Enabled = Not Me.ctlPasswordSend.chkData_Acs.Checked
                    If Not Me.ctlFCode.txtPWD.Enabled Then
                        Me.ctlFCode.txtPWD.Text = ""
                    End If
                Case CConst.TypeProgramKey.ctlPassWordSend
                    Me.ctlPasswordSend.Visible = True
                Case CConst.TypeProgramKey.ctlTime
                    Me.ctlTime.Visible = True
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Hides every detail control, including the quick, ID and polling send controls.
    ''' </summary>
    Private Sub AllOff()
        Me.ctlEmail.Visible = False
        Me.ctlFileName.Visible = False
        Me.ctlEmailTitle.Visible = False
        Me.ctlEmailContent.Visible = False
        Me.ctlAttachmentFileSetting.Visible = False
        Me.ctlQuickSend.Visible = False
        Me.ctlIdSend.Visible = False
        Me.ctlPollingSend.Visible = False
        Me.ctlFCode.Visible = False
        Me.ctlPasswordSend.Visible = False
        Me.ctlTime.Visible = False

    End Sub

    ''' <summary>
    ''' Every detail control fills its parent, so they stack in the same place, and visibility alone
    ''' decides which one the user sees.
    ''' </summary>
    Private Sub AllInitialize()

        Me.ctlEmail.Dock = DockStyle.Fill
        Me.ctlFileName.Dock = DockStyle.Fill
        Me.ctlEmailTitle.Dock = DockStyle.Fill
        Me.ctlEmailContent.Dock = DockStyle.Fill
        Me.ctlAttachmentFileSetting.Dock = DockStyle.Fill
        Me.ctlQuickSend.Dock = DockStyle.Fill
        Me.ctlIdSend.Dock = DockStyle.Fill
        Me.ctlPollingSend.Dock = DockStyle.Fill
        Me.ctlFCode.Dock = DockStyle.Fill
        Me.ctlPasswordSend.Dock = DockStyle.Fill
        Me.ctlTime.Dock = DockStyle.Fill

    End Sub

#End Region

#Region " Button "
    ''' <summary>
    ''' The edit key receives the user's input first, so both checks see what is on screen. Old
    ''' errors are then cleared, and both the field validation and the combination check run even if
    ''' the first fails, so all errors appear at once. The dialog closes with OK only when neither
    ''' check fails; otherwise it stays open after an error message.
    ''' </summary>
    Private Sub btnOK_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs)

        Dim strMessage As String = ""
        Dim isError As Boolean = False
        Dim strCombinationMessage As String = ""

        '入力されたデータをオブジェクトに設定する
        GUIToObject(myEditProgramKey)

        '変更状態をクリアする
        For intCount As Integer = 0 To Me.lstSetting.Items.Count - 1
            ' Old error text is cleared so that validation can refill it.
            Me.lstSetting.Items(intCount).SubItems(COLUMN_RESULT).Text = ""
        Next intCount

        'コンビネーションチェックエラーリストは非表示にする
        VisibleCombinationErrorList(False)
        ' Empties the combination error text, which is refilled only if the combination check
        ' below fails.
        txtCombiErrorList.Text = ""

        'Nullや文字数では補えない
        If Not Utility.CProgramKey.Validator( _
            myEditProgramKey, strMessage, "", False, DateTime.Now.ToString(), myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            ' The validator's error list is read by SetErrorMessageControl, which writes each
            ' error into its row, and by SetFocusErrorControl, which moves focus to the field of
            ' the first error.
            isError = True
            SetErrorMessageControl()
            SetFocusErrorControl()
        End If

        'コンビネーションチェックを行う
        If Not chkDisableCombination(myEditProgramKey, strCombinationMessage) Then
            ' The combination messages are listed one per line in the text box, which is then
            ' shown together with its splitter.
            isError = True
            txtCombiErrorList.Text = strCombinationMessage
            VisibleCombinationErrorList(True)
        End If

        ' The combination error list, if any, stays visible while the message box appears.
        If isError Then
            myMessageBox.ShowErrorMsgBackDetail("Error_ErrorDataExist", "")
            Return
        End If

        ' Setting DialogResult closes a modal dialog and tells the caller that the edit key holds
        ' validated data.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub



    ''' <summary>
    ''' Disable組み合わせチェック
    ''' </summary>
    ''' <param name="objEditProgramKey">チェック対象オブジェクト</param>
    ''' <returns>True:OK False:NG</returns>
    Private Function chkDisableCombination(ByVal objEditProgramKey As DataObjectV719.Device.Address.CProgramKey, ByRef strErrorMessage As String) As Boolean

        'Disable組み合わせチェックを行う-----------------------------------------------------------------------

        '共通定義からDisableコンビネーション定義のListを取得する。グローバル項目(Resultless)は空文字を設定する。TypeはProgramKeyを使用する
        Dim DisableDefine As New DisableCombination.CDisableDefines(myParameterInfo.DataFolderPath)
        ' The disable definition is chosen by the key's send group and the type "ProgramKey";
        ' CheckCombination returns the violated items, and an empty list means success.
        Dim listCombination As ArrayList = DisableCombination.CDisableDefines.CreateDisableDefine("", "ProgramKey", objEditProgramKey.SendConfiguration.SendGroup).CheckCombination(objEditProgramKey)

        ' Sized Count - 1, which is the upper bound in VB: with no violations this gives New
        ' String(-1){}, an array of length zero, so the loops below do nothing.
        Dim strCombinationCheckErrorMessage As String() = New String((listCombination.Count - 1)) {}

        ' Each violated item is turned into a message by the definitions that were loaded from the
        ' data folder.
        For intListCnt As Integer = 0 To listCombination.Count - 1

            'エラーメッセージを作成する
            strCombinationCheckErrorMessage(intListCnt) = DisableDefine.GetErrorMessage(CType(listCombination(intListCnt), DisableCombination.CDisableDefineItem))

        Next

        ' Each message is followed by a line break and appended to the ByRef output. For two
        ' violations, the text is "A" + NewLine + "B" + NewLine.
        If strCombinationCheckErrorMessage.Length <> 0 Then
            For intCount As Integer = 0 To strCombinationCheckErrorMessage.Length - 1
                strErrorMessage &= strCombinationCheckErrorMessage(intCount) & System.Environment.NewLine
            Next
        End If


        '----------------------------------------------------------------------------------------------------
        If listCombination.Count = 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub btnCancel_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs)

        ' Closing with Cancel tells the caller not to use the edit key.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub

#End Region

#Region " Event "



    ''' <summary>
    ''' Refreshes one row after its control changes: the status is recomputed against the original
    ''' key, the value text is refreshed, and the old validation result is cleared because it no
    ''' longer applies. The index comes from the control's Tag.
    ''' </summary>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As CConst.TypeProgramKey)
        ' With no rows yet, events raised while controls are loaded are ignored.
        If lstSetting.Items.Count > 0 Then
            lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = GetEditMode(GetDisplayData(enmType), GetDefaultData(enmType))
            lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmType)
            lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""
        End If
    End Sub

#Region " Event(Combo) "
    ''' <summary>
    ''' Called from ObjectToGUI; the body is empty.
    ''' </summary>
    Private Sub InitCombo()

    End Sub
#End Region

#Region " Event(Control) "
    ''' <summary>
    ''' Every handler turns its sender's Tag into a row index, so this must run after InitForm has
    ''' written the Tags.
    ''' </summary>
    Private Sub AddHandlerProcess()

        AddHandler ctlEmail.DataChanged, AddressOf ctlEmail_DataChanged
        AddHandler ctlFileName.DataChanged, AddressOf ctlFileName_DataChanged
        AddHandler ctlEmailTitle.DataChanged, AddressOf ctlEmailTitle_DataChanged
        AddHandler ctlEmailContent.DataChanged, AddressOf ctlEmailContent_DataChanged

        '送信設定
        AddHandler ctlAttachmentFileSetting.DataChanged, AddressOf ctlAttachmentFileSetting_DataChanged

        AddHandler ctlQuickSend.DataChanged, AddressOf ctlQuickSend_DataChanged
        AddHandler ctlIdSend.DataChanged, AddressOf ctlIdSend_DataChanged
        AddHandler ctlPollingSend.DataChanged, AddressOf ctlPolling_DataChanged
        AddHandler ctlFCode.DataChanged, AddressOf ctlFCode_DataChanged
        AddHandler ctlPasswordSend.DataChanged, AddressOf ctlPassWord_DataChanged
        AddHandler ctlTime.DataChanged, AddressOf ctlTime_DataChanged

    End Sub

    ''' <summary>
    ''' Each handler below differs only in the setting type it passes. The sender's Tag holds the
    ''' row index as a string, so Convert.ToInt32 turns it back into a number.
    ''' </summary>
    Private Sub ctlEmail_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlEmail)
    End Sub

    Private Sub ctlFileName_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlFileName)
    End Sub

    Private Sub ctlEmailTitle_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlEmailTitle)
    End Sub

    Private Sub ctlAttachmentFileSetting_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlAttachmentFileSetting)
    End Sub

    Private Sub ctlEmailContent_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlEmailContent)
    End Sub

    Private Sub ctlQuickSend_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlQuickSend)
    End Sub

    Private Sub ctlIdSend_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlIdSend)
    End Sub

    Private Sub ctlPolling_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlPollingSend)
    End Sub

    Private Sub ctlFCode_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlFCode)
    End Sub

    Private Sub ctlPassWord_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlPassWordSend)
    End Sub

    Private Sub ctlTime_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), CConst.TypeProgramKey.ctlTime)
    End Sub
#End Region

#End Region

#Region " 通信設定チェックイベント "
    ''' <summary>
    ''' 通信設定ON
    ''' </summary>
    Private Sub rdoEntryOn_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Both radio handlers pass the on button's state, so the same result applies whichever
        ' button raised the event.
        SetEnableSetting(Me.rdoEntryOn_Acs.Checked)
        Me.SetControlEnable4EmailAttachmentFileSetting(Me.rdoEntryOn_Acs.Checked)

    End Sub

    ''' <summary>
    ''' 通信設定OFF
    ''' </summary>
    Private Sub rdoEntryFalse_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Reads the on button, not this one, because with two exclusive radio buttons the on state
        ' alone decides the outcome.
        SetEnableSetting(Me.rdoEntryOn_Acs.Checked)
        Me.SetControlEnable4EmailAttachmentFileSetting(Me.rdoEntryOn_Acs.Checked)

    End Sub
#End Region

#Region " FBasicMode "

    ''' <summary>
    ''' Loads the edit key into the form. The key properties must be set by now, since ObjectToGUI
    ''' reads them directly.
    ''' </summary>
    Private Sub FOriginalBasicModeSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ObjectToGUI()
    End Sub

    Private Sub FCommunicationSetting_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs)

        ' Routes Alt+F4 through the cancel button, so closing the window by keyboard also sets
        ' DialogResult to Cancel.
        If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If

    End Sub

#End Region

#Region " Error "

    ''' <summary>
    ''' エラーメッセージの設定
    ''' </summary>
    Private Sub SetErrorMessage(ByVal strListIndex As String, ByVal objErrorListItem As ErrorListItem)
        ' The error status and format pattern are turned into a resource key by
        ' CValidateError.ToResource. The pattern is then stored back on the error item.
        Dim strPattern As String = objErrorListItem.ErrorFormatPatternValue
        Dim strError As String = Utility.CValidateError.ToResource(objErrorListItem.ErrorStatus, strPattern)
        objErrorListItem.ErrorFormatPatternValue = strPattern
        ' The first error of a row replaces the empty result text. Later errors are appended after
        ' ", ", so a row with two errors shows "first, second".
        If Me.lstSetting.Items.Item(Convert.ToInt32(strListIndex)).SubItems(COLUMN_RESULT).Text = "" Then
            Me.lstSetting.Items.Item(Convert.ToInt32(strListIndex)).SubItems(COLUMN_RESULT).Text = GetResource(strError)
        Else
            Me.lstSetting.Items.Item(Convert.ToInt32(strListIndex)).SubItems(COLUMN_RESULT).Text &= ", " & GetResource(strError)
        End If
        ' Any error overrides the row's update status with the error status.
        Me.lstSetting.Items.Item(Convert.ToInt32(strListIndex)).SubItems(COLUMN_STATUS).Text = GetResource("EditMode_Error")
    End Sub

    ''' <summary>
    ''' エラーメッセージの設定
    ''' </summary>
    Private Sub SetErrorMessageControl()
        ' Runs over every entry in the shared Validater.ErrorLists after a failed validation and
        ' sends each one to the row of the control that owns the field. Each row is found from its
        ' control's Tag. Errors whose field is not listed here are not shown in any row.
        For intCount As Integer = 0 To Validater.ErrorLists.Count - 1
            Dim objErrorListItem As ErrorListItem = CType(Validater.ErrorLists.Item(intCount), ErrorListItem)
            Select Case objErrorListItem.ErrorItem_PROGRAM_KEY
                'E-Mail通知先設定
                Case PROGRAM_KEY.SendConfiguration_NotificationMode_Notification
                    SetErrorMessage(Convert.ToString(Me.ctlEmail.Tag), objErrorListItem)
                Case PROGRAM_KEY.SendConfiguration_NotificationMode_EmailMode_ToInfo
                    SetErrorMessage(Convert.ToString(Me.ctlEmail.Tag), objErrorListItem)

                'ファイル名
                Case PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobName
                    SetErrorMessage(Convert.ToString(Me.ctlFileName.Tag), objErrorListItem)
                Case PROGRAM_KEY.SendConfiguration_EmailInfo_SubjectNo
                    SetErrorMessage(Convert.ToString(Me.ctlEmailTitle.Tag), objErrorListItem)
                Case PROGRAM_KEY.SendConfiguration_EmailInfo_ContentsNo
                    SetErrorMessage(Convert.ToString(Me.ctlEmailContent.Tag), objErrorListItem)

                'クイックメモリ
                Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_QuickSend
                    SetErrorMessage(Convert.ToString(Me.ctlQuickSend.Tag), objErrorListItem)
                Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_IdSend
                    SetErrorMessage(Convert.ToString(Me.ctlIdSend.Tag), objErrorListItem)
                Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_PollingSend
                    SetErrorMessage(Convert.ToString(Me.ctlPollingSend.Tag), objErrorListItem)

                'Fコード
                Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_FCode, _
                      PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxSUB
                    'PWDに関してはチェックボタンがOFF時にPWDバリデートチェックに引っかかった際はFコードコントロールをTagに持っているIndexに自動移動する
                    SetErrorMessage(Convert.ToString(Me.ctlFCode.Tag), objErrorListItem)
                ' The password field is shared, so the error goes to the password-send row when
                ' password sending is on, and to the F-code row otherwise. The flag read here was
                ' set from the controls by GUIToObject just before validation.
                Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxPWD
                    If myEditProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend Then
                        SetErrorMessage(Convert.ToString(Me.ctlPasswordSend.Tag), objErrorListItem)
                    Else
                        SetErrorMessage(Convert.ToString(Me.ctlFCode.Tag), objErrorListItem)
                    End If
                Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_PasswordSend
                    SetErrorMessage(Convert.ToString(Me.ctlPasswordSend.Tag), objErrorListItem)

                'タイマー
                Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_Enable, _
                     PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Hour
                    ' Enable, hour and minute errors all land on the single timer row.
                    SetErrorMessage(Convert.ToString(Me.ctlTime.Tag), objErrorListItem)
                Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Minute
                    SetErrorMessage(Convert.ToString(Me.ctlTime.Tag), objErrorListItem)
            End Select

        Next
    End Sub

    ''' <summary>
    ''' Clears the old selection so that only the error row stays selected, which also makes the
    ''' selection handler show that row's detail control before focus moves into it.
    ''' </summary>
    Private Sub SelectListRow(ByVal strListIndex As String)
        Me.lstSetting.SelectedItems.Clear()
        Me.lstSetting.Items.Item(Convert.ToInt32(strListIndex)).Selected = True
        'エラーのある項目まで表示位置を下げる
        Me.lstSetting.EnsureVisible(Convert.ToInt32(strListIndex))
    End Sub

    ''' <summary>
    ''' Uses only the first error in Validater.ErrorLists. It selects that field's row and then
    ''' focuses the exact input inside the detail control: the check box, text box, list, or
    ''' hour/minute box.
    ''' </summary>
    Private Sub SetFocusErrorControl()
        Select Case CType(Validater.ErrorLists.Item(0), ErrorListItem).ErrorItem_PROGRAM_KEY
            Case PROGRAM_KEY.SendConfiguration_NotificationMode_Notification
                SelectListRow(Convert.ToString(Me.ctlEmail.Tag))
                Me.ctlEmail.chkData_Acs.Focus()

            Case PROGRAM_KEY.SendConfiguration_NotificationMode_EmailMode_ToInfo
                SelectListRow(Convert.ToString(Me.ctlEmail.Tag))
                Me.ctlEmail.txtItem.Focus()

            Case PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobName
                SelectListRow(Convert.ToString(Me.ctlFileName.Tag))
                Me.ctlFileName.txtData.Focus()

            Case PROGRAM_KEY.SendConfiguration_EmailInfo_SubjectNo
                SelectListRow(Convert.ToString(Me.ctlEmailTitle.Tag))
                Me.ctlEmailTitle.lstView.Focus()

            Case PROGRAM_KEY.SendConfiguration_EmailInfo_ContentsNo
                SelectListRow(Convert.ToString(Me.ctlEmailContent.Tag))
                Me.ctlEmailContent.lstView.Focus()

            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_QuickSend
                SelectListRow(Convert.ToString(Me.ctlQuickSend.Tag))
                Me.ctlQuickSend.chkData_Acs.Focus()
            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_IdSend
                SelectListRow(Convert.ToString(Me.ctlIdSend.Tag))
                Me.ctlIdSend.chkData_Acs.Focus()

            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_PollingSend
                SelectListRow(Convert.ToString(Me.ctlPollingSend.Tag))
                Me.ctlPollingSend.chkData_Acs.Focus()

            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_FCode
                SelectListRow(Convert.ToString(Me.ctlFCode.Tag))
                Me.ctlFCode.chkData_Acs.Focus()

            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxSUB
                SelectListRow(Convert.ToString(Me.ctlFCode.Tag))
                Me.ctlFCode.txtSUB.Focus()

            ' Uses the same password-flag test as SetErrorMessageControl, so the focused row
            ' matches the row that shows the password error.
            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxPWD
                If myEditProgramKey.FaxConfiguration.FaxSendMode.IsPasswordSend Then
                    SelectListRow(Convert.ToString(Me.ctlPasswordSend.Tag))
                    Me.ctlPasswordSend.txtItem.Focus()
                Else
                    SelectListRow(Convert.ToString(Me.ctlFCode.Tag))
                    Me.ctlFCode.txtPWD.Focus()
                End If

            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_PasswordSend
                SelectListRow(Convert.ToString(Me.ctlPasswordSend.Tag))
                Me.ctlPasswordSend.chkData_Acs.Focus()

            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_Enable
                SelectListRow(Convert.ToString(Me.ctlTime.Tag))
                Me.ctlTime.chkData_Acs.Focus()

            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Hour
                SelectListRow(Convert.ToString(Me.ctlTime.Tag))
                Me.ctlTime.numHour.Focus()

            Case PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Minute
                SelectListRow(Convert.ToString(Me.ctlTime.Tag))
                Me.ctlTime.numMinutes.Focus()

        End Select

    End Sub

    ''' <summary>
    ''' Disable組み合わせリストの表示/非表示を設定する
    ''' </summary>
    Private Sub VisibleCombinationErrorList(ByVal blnVisible As Boolean)

        '組み合わせチェックのエラー表示の場合スプリッターも同じ
        Me.Splitter2.Visible = blnVisible
        ' The splitter and the text box are always shown or hidden together, so the layout never
        ' shows a splitter without the list.
        Me.txtCombiErrorList.Visible = blnVisible

    End Sub
#End Region

#Region "ヘルプ"
    Private Sub lnkHelp_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Opens help for this form with the help provider that was configured in myInit.
        Library.CFormUtility.DoShowHelp(Me, hlpScanSetting)
    End Sub

#End Region

#Region "'E-Mailへのファイルの添付方法'設定用"

    ''' <summary>
    ''' Turns the communication switch into the enabled state of the attachment control. The control
    ''' is enabled and its row drawn in normal colour only when Enable4EmailAttachmentFileSetting
    ''' allows it.
    ''' </summary>
    Private Sub SetControlEnable4EmailAttachmentFileSetting(ByVal blnEnable As Boolean)

        Dim blnEnable4AttachmentFileSetting As Boolean = Enable4EmailAttachmentFileSetting(blnEnable)

        '選択ラジオボタンの使用可否を設定する
        Me.ctlAttachmentFileSetting.Enabled = blnEnable4AttachmentFileSetting

        'リストコントロールの文字色を設定する
        SetEnableListItem(blnEnable4AttachmentFileSetting, Me.ctlAttachmentFileSetting.Name)
    End Sub

    ''' <summary>
    ''' Recolours only the first row whose Tag, converted to text, equals the given name. The Tag
    ''' holds a TypeProgramKey value, whose text is the enum member name. If no row matches, nothing
    ''' changes.
    ''' </summary>
    Private Sub SetEnableListItem(ByVal blnEnabled As Boolean, ByVal strTarget As String)
        For Each listItem As ListViewItem In Me.lstSetting.Items
            If listItem.Tag.ToString() = strTarget Then
                If blnEnabled Then
                    listItem.ForeColor = System.Drawing.SystemColors.WindowText
                Else
                    listItem.ForeColor = System.Drawing.SystemColors.ControlDark
                End If
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True only when an edit key exists, communication setting is on, scan setting is
    ''' enabled, and the scan output page mode is "SeparationPage". Every other combination returns
    ''' False, for example scan enabled with any other page mode.
    ''' </summary>
    Private Function Enable4EmailAttachmentFileSetting(ByVal blnEnable As Boolean) As Boolean

        '矛盾が生じるため、通信設定がOFFになっている場合は、選択させない
        If myEditProgramKey Is Nothing Then Return False
        ' A switched-off communication setting disables the attachment choice whatever the scan
        ' settings are.
        If blnEnable = False Then Return False

        If myEditProgramKey.IsEnableScanSetting Then

            '付属分離かのみで添付方法を決定するようにする
            If myEditProgramKey.ScanConfiguration.OutputPageMode = "SeparationPage" Then
                Return True
            End If
        End If

        Return False

    End Function

#End Region
End Class
End Namespace
