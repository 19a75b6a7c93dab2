' Edits one IPsec policy entry in a dialog: a name, an action, a direction, and 1-based reference
' numbers to a peer-address entry, a protocol entry and an IPsec SA entry. The caller sets the
' properties before showing the form. On Load, ObjectToGUI copies the policy into the controls.
' Each of the three select buttons hands a copy of the policy and of the registered entries to
' FSelectIpseceList, and takes back the returned policy on OK. The OK button runs chkIkeSetting,
' which writes the name into TcpipGeneral, runs the shared validator and then a chain of
' combination checks; only when every check passes does GUIToObject write the controls back and
' close the dialog with OK.
Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
Public Class FIpsecPolicy

#Region "***** メンバー変数の宣言 *****"
    ''' <summary>
    ''' Supplies the message box title and help folder path used in myInit, and is passed to each
    ''' FSelectIpseceList this form opens.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private myMessageBox As Library.CMessageBox
    ''' <summary>
    ''' The policy being edited. Each select button replaces this reference with the object the
    ''' selection dialog returns, which starts as a Copy of this one, so the caller has to read the
    ''' result back through EditIpsecPolicyInfo.
    ''' </summary>
    Private myEditIpsecPolicyInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo
    ''' <summary>
    ''' Peer-address entries that SetPfsInfoNo indexes through CorrespondencePartAddressNo, and the
    ''' source of the registered entries handed to the peer selection dialog.
    ''' </summary>
    Private myPfsInfoList As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList

    ''' <summary>
    ''' Protocol entries that SetProtocolAssignNo indexes through ProtocolAssignNo, and the source
    ''' of the protocol selection list.
    ''' </summary>
    Private myProtocolAssignList As DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignList
    ''' <summary>
    ''' SA entries that SetIpsecSaNo indexes through IpsecSaNo, and the source of the SA selection
    ''' list.
    ''' </summary>
    Private myIpsecSaInfoList As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
    ''' <summary>
    ''' The whole TCP/IP settings tree. chkIkeSetting writes the typed name and the registered flag
    ''' into it before validation. It also reads the referenced SA, peer and protocol entries, the
    ''' IKEv1 mode and the ICMP pass settings from this tree, not from the three list fields above.
    ''' </summary>
    Private myTcpipGeneral As DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral
#End Region

#Region "***** コンストラクタ *****"
    ''' <summary> コンストラクタ </summary>
    ''' <param name="_ParameterInfo">パラメータデータ</param>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo)
        ' InitializeComponent has to run first, because myInit passes btnOK, btnCancel, ToolTip1
        ' and HelpProvider1 to SetFormStyle and fills the combo boxes, and those controls exist
        ' only after it.
        Call InitializeComponent()
        Call myInit(_ParameterInfo)
    End Sub
#End Region

#Region "***** プロパティ定義 *****"
    ''' <summary>
    ''' Must be set before the form loads, since FIpsecPolicy_Load reads it through ObjectToGUI.
    ''' After DialogResult.OK it holds the name, action, direction and registered flag written back
    ''' by GUIToObject.
    ''' </summary>
    Public Property EditIpsecPolicyInfo() As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo
        Get
            Return Me.myEditIpsecPolicyInfo


        End Get
        Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo)

            Me.myEditIpsecPolicyInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' This list and the next two must be set before Load whenever the policy is registered,
    ''' because ObjectToGUI indexes them, and before any select button is pressed, because the
    ''' button handlers iterate them.
    ''' </summary>
    Public Property PfsInfoList As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList
        Get
            Return Me.myPfsInfoList
        End Get
        Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList)
            Me.myPfsInfoList = Value
        End Set
    End Property
    Public Property ProtocolAssignList As DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignList
        Get
            Return Me.myProtocolAssignList
        End Get
        Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignList)
            Me.myProtocolAssignList = Value
        End Set
    End Property

    Public Property IpsecSaInfoList As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
        Get
            Return Me.myIpsecSaInfoList
        End Get
        Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList)
            Me.myIpsecSaInfoList = Value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before OK is pressed, because chkIkeSetting dereferences it on every call.
    ''' </summary>
    Public Property TcpipGeneral As DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral
        Get
            Return Me.myTcpipGeneral


        End Get
        Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral)

            Me.myTcpipGeneral = Value
        End Set
    End Property
#End Region

#Region " オペレーション "

    ''' <summary> 初期処理スタック処理 </summary>
    ''' <param name="_ParameterInfo">パラメータデータ</param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)

        ' パラメータをメンバー変数に設定する
        myParameterInfo = _ParameterInfo

        '■ 初期処理                                                                    
        myMessageBox = New Library.CMessageBox(Me.myParameterInfo.MessageBoxTitle)
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, Me.myParameterInfo.HelpFolderPath, True, False, True)
        '■画面初期化処理
        Call InitControl()
    End Sub

    ''' <summary>
    ''' 画面初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>  2010.05.31:v1.70:新規作成</history>
    Private Sub InitControl()

        '動作コンボボックス
        Library.CFormUtility.SetComboBoxItem(cmbAction, Utility.CAdmin.GetIpsecPolicyActionItemList)

        '方向コンボボックス
        Library.CFormUtility.SetComboBoxItem(cmbDetection, Utility.CAdmin.GetIpsecPolicyDetectionItemList)

        'ツールチップ
        Dim myToolTip As String = Library.CResource.GetResource("ToolTipDefault_ComboBox", "", "")
        ' Tooltip titles come from the label text through GetItemName with any colon removed, so
        ' editing the label captions also changes the tooltip titles.
        UserComponent.CTitle.DispToolTip(cmbAction, ToolTip1, UserComponent.CTitle.GetItemName(lblAction_Acs.Text).Replace(":", ""), myToolTip)
        UserComponent.CTitle.DispToolTip(cmbDetection, ToolTip1, UserComponent.CTitle.GetItemName(lblDetection_Acs.Text).Replace(":", ""), myToolTip)

        ' Binds the name box to the validator definition for the policy name, together with its
        ' caption label and the required marker.
        txtName.InitControl(Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.IpsecPolicyInfo.Name, _
                              UserComponent.PsaInputText.ControlType.Context, lblName_Acs, lblNecessary, ToolTip1)
    End Sub

    ''' <summary> 対向相手先選択 </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <history> V4.9.00 2012.04.10
    '''</history>
    Private Sub btnPfs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPfs.Click
        '選択フォームのインスタンスを生成
        Dim mySelectIpsec As New FSelectIpseceList(Me, myParameterInfo, Library.CResource.GetResource("Ipsec_Item_Pfs", "", ""))

        '未使用情報の退避
        Dim holdPfsInfoList As New DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList
        ' Only entries with IsEntry set are copied into the list for the dialog, so unregistered
        ' slots are left out of it.
        For Each holdPfsInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo In myPfsInfoList
            If holdPfsInfo.IsEntry Then
                holdPfsInfoList.Add(holdPfsInfo)
            End If
        Next

        ' The dialog works on copies of the policy and of the filtered list, so closing it with
        ' Cancel leaves this form's policy untouched.
        mySelectIpsec.EditIpsecPolicyInfo = Me.myEditIpsecPolicyInfo.Copy()
        mySelectIpsec.IsPfsInfoList = True
        mySelectIpsec.PfsInfoList = holdPfsInfoList.Copy()
      
        ' On OK the returned policy replaces the edited one as a whole, and SetPfsInfoNo rebuilds
        ' txtPfs from its CorrespondencePartAddressNo.
        If mySelectIpsec.ShowDialog() = DialogResult.OK Then
            Me.myEditIpsecPolicyInfo = mySelectIpsec.EditIpsecPolicyInfo
            Call SetPfsInfoNo()
        End If
    End Sub

    ''' <summary> プロトコル選択 </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <history>2012.04.10 TCPIP対応
    '''</history>
    Private Sub btnProtocol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnProtocol.Click
        Dim mySelectIpsec As New FSelectIpseceList(Me, myParameterInfo, Library.CResource.GetResource("Ipsec_Item_ProtocolAssign", "", ""))

        '未使用情報の退避
        Dim holdPrcotolInfoList As New DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignList
        ' Uses the same filtering as the peer button: only registered protocol entries are passed
        ' to the dialog, and only as a copy.
        For Each holdPrcotolInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo In myProtocolAssignList
            If holdPrcotolInfo.IsEntry Then
                holdPrcotolInfoList.Add(holdPrcotolInfo)
            End If
        Next

        mySelectIpsec.EditIpsecPolicyInfo = Me.myEditIpsecPolicyInfo.Copy()
        mySelectIpsec.IsProtocolAssignList = True
        mySelectIpsec.ProtocolAssignList = holdPrcotolInfoList.Copy()
        ' On OK the policy from the dialog replaces the edited one, and SetProtocolAssignNo
        ' refreshes txtProtocol from its ProtocolAssignNo.
        If mySelectIpsec.ShowDialog() = DialogResult.OK Then
            Me.myEditIpsecPolicyInfo = mySelectIpsec.EditIpsecPolicyInfo
            Call SetProtocolAssignNo()
        End If
    End Sub

    ''' <summary> IPsecSA選択 </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <history>2012.04.10 TCPIP対応
    '''</history>
    Private Sub btnSa_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSa.Click
        Dim mySelectIpsec As New FSelectIpseceList(Me, myParameterInfo, Library.CResource.GetResource("Ipsec_Item_IpSeceSa", "", ""))

        '未使用情報の退避
        Dim holdIpsecSaInfoList As New DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList
        ' Only registered SA entries are passed on, again as a copy of the filtered list.
        For Each holdIpsecSainfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo In myIpsecSaInfoList
            If holdIpsecSainfo.IsEntry Then
                holdIpsecSaInfoList.Add(holdIpsecSainfo)
            End If
        Next

        mySelectIpsec.EditIpsecPolicyInfo = Me.myEditIpsecPolicyInfo.Copy()
        mySelectIpsec.IsIpsecSaInfoList = True
        mySelectIpsec.IpsecSaInfoList = holdIpsecSaInfoList.Copy()
        ' On OK the returned policy becomes the edited one, and SetIpsecSaNo refreshes txtSa from
        ' its IpsecSaNo.
        If mySelectIpsec.ShowDialog() = DialogResult.OK Then
            Me.myEditIpsecPolicyInfo = mySelectIpsec.EditIpsecPolicyInfo
            Call SetIpsecSaNo()
        End If
    End Sub

    ''' <summary> ＯＫボタン押下処理 </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <history>
    ''' </history>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' GUIToObject runs only after every check passes. A rejected press therefore leaves the
        ' policy object unchanged, although chkIkeSetting has already written the name into
        ' TcpipGeneral. Setting DialogResult closes the modal form.
        If chkIkeSetting() Then
            GUIToObject()
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

    ''' <summary> キャンセルボタン押下処理 </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <history>
    ''' </history>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ' Closes without GUIToObject. Any reference numbers picked with the select buttons stay in
        ' EditIpsecPolicyInfo.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    '''（ヘルプ）クリック時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

    ''' <summary>
    ''' Runs once, from Load. Me.Text is used as the format string, so a {0} in the designer title
    ''' becomes the policy Index.
    ''' </summary>
    Private Sub ObjectToGUI()

        '見出しに表示する番号
        Me.Text = String.Format(Me.Text, myEditIpsecPolicyInfo.Index)

        'ポリシー名

        txtName.txtData.Text = myEditIpsecPolicyInfo.Name

        ' For an unregistered policy the three lookups are skipped and the reference boxes are not
        ' touched, so chkIkeSetting reports them as required until something is selected.
        If myEditIpsecPolicyInfo.IsEntry Then
            'IPsec相手先
            Call SetPfsInfoNo()

            'プロトコル
            Call SetProtocolAssignNo()

            'IPsecSA
            Call SetIpsecSaNo()
        End If

        '動作
        ' A free or cleared slot holds no action or direction yet: the first choices stay selected.
        If Not String.IsNullOrEmpty(myEditIpsecPolicyInfo.Action) Then cmbAction.SelectedValue = myEditIpsecPolicyInfo.Action

        '方向
        If Not String.IsNullOrEmpty(myEditIpsecPolicyInfo.Detection) Then cmbDetection.SelectedValue = myEditIpsecPolicyInfo.Detection

        ' Runs after the action is set so the SA row matches it. For a non-Protect action it also
        ' clears the txtSa text that SetIpsecSaNo has just filled.
        SetEnable()

    End Sub

    ''' <summary>
    ''' Writes only the registered flag, name, direction and action. The three reference numbers are
    ''' already in the policy, placed there by the selection dialogs. Both values are read through
    ''' SelectedValue.ToString, so each combo box needs a selection.
    ''' </summary>
    Private Sub GUIToObject()

        '登録済みフラグ
        myEditIpsecPolicyInfo.IsEntry = True

        'ポリシー名
        myEditIpsecPolicyInfo.Name = txtName.txtData.Text

        '方向
        myEditIpsecPolicyInfo.Detection = cmbDetection.SelectedValue.ToString

        '動作
        myEditIpsecPolicyInfo.Action = cmbAction.SelectedValue.ToString

    End Sub

    ''' <summary>チェック処理（入力形式・必須チェック）</summary>
    ''' <returns>入力された値が正常な場合、【True】を返す。異常な場合、【False】を返す。</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2018.09.10 IPsec Ikev1, 2 PSK設定問題の修正 #828
    ''' </history>
    Private Function chkIkeSetting() As Boolean

        '登録済みフラグ
        myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(Convert.ToInt32(myEditIpsecPolicyInfo.Index) - 1).IsEntry = True

        'ポリシー名
        myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList(Convert.ToInt32(myEditIpsecPolicyInfo.Index) - 1).Name = txtName.txtData.Text
        '入力値チェック
        If Not (Define.Validater.Executes(myTcpipGeneral)) Then
            ' The name and registered flag have just been written into policy slot Index - 1 of
            ' TcpipGeneral (Index "1" is IpsecPolicyList(0)), so the validator sees the typed
            ' name. Only errors for the policy-name field are acted on: the first one ends the
            ' check, and errors on any other field are passed over.
            For i As Integer = 0 To Define.Validater.ErrorLists.Count - 1

                ' Necessary and MinValue map to the required message; MaxLength and FormatPattern
                ' map to the unavailable message.
                If CType(Define.Validater.ErrorLists.Item(i), Define.ErrorListItem).ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecPolicy_Name Then
                    '未入力の場合 
                    If CType(CType(Define.Validater.ErrorLists.Item(i), Define.ErrorListItem).ErrorStatus, Define.Constant.Fixed.ERR_STATUS) = Define.Constant.Fixed.ERR_STATUS.Necessary Then
                        '必須エラー
                        myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                    ElseIf CType(CType(Define.Validater.ErrorLists.Item(i), Define.ErrorListItem).ErrorStatus, Define.Constant.Fixed.ERR_STATUS) = Define.Constant.Fixed.ERR_STATUS.MaxLength Then
                        '機能が無効です
                        myMessageBox.ShowErrorMsg("ValidateError_Unavailable", "")
                    ElseIf CType(CType(Define.Validater.ErrorLists.Item(i), Define.ErrorListItem).ErrorStatus, Define.Constant.Fixed.ERR_STATUS) = Define.Constant.Fixed.ERR_STATUS.FormatPattern Then
                        '機能が無効です
                        myMessageBox.ShowErrorMsg("ValidateError_Unavailable", "")
                    ElseIf CType(CType(Define.Validater.ErrorLists.Item(i), Define.ErrorListItem).ErrorStatus, Define.Constant.Fixed.ERR_STATUS) = Define.Constant.Fixed.ERR_STATUS.MinValue Then
                        '必須エラー
                        myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                    End If
                    ' Reached for any name error, including one whose status matches none of the
                    ' branches above, in which case it fails with no message.
                    txtName.Focus()
                    Return False
                End If
            Next
        End If

        '動作=保護の場合、方向=送信または受信はエラー
        If cmbAction.SelectedValue.Equals("Protect") Then
            ' Protect accepts only directions other than Send and Rcv. The Reject rule is checked
            ' separately near the end.
            If cmbDetection.SelectedValue.Equals("Send") OrElse cmbDetection.SelectedValue.Equals("Rcv") Then
                ' 方向設定エラー
                myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy", "")
                cmbAction.Focus()
                Return False
            End If
        End If

        '通信相手先設定
        If 1 > txtPfs.Text.Trim.Length Then
            '必須エラー
            myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
            ' Only SetPfsInfoNo fills txtPfs, and only for a registered peer numbered 1 to 10, so
            ' an empty box means no valid peer is referenced. Focus goes to the button that opens
            ' the selection.
            btnPfs.Focus()
            Return False
        End If

        'プロトコル設定
        If 1 > txtProtocol.Text.Trim.Length Then
            '必須エラー
            myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
            ' Same rule for the protocol reference, shown in txtProtocol.
            btnProtocol.Focus()
            Return False
        End If

        'IPsecSA設定
        If cmbAction.SelectedValue.ToString.Equals("Protect") Then
            ' Only Protect needs an SA. After the action is switched away from Protect and back,
            ' txtSa stays empty because SetEnable does not refill it, so the SA has to be picked
            ' again.
            If 1 > txtSa.Text.Trim.Length Then
                '必須エラー
                myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                btnSa.Focus()
                Return False
            End If
        End If

        ' Receives the parsed value but serves only the TryParse test; each lookup below converts
        ' IpsecSaNo again with Convert.ToInt32.
        Dim myNo As Int32 = 0
        ' The SA combination checks below run only when IpsecSaNo parses as an integer. This holds
        ' even when the action is not Protect and txtSa has been cleared, because SetEnable blanks
        ' only the text box, not IpsecSaNo. The ICMP and Reject checks, which do not look at the
        ' SA, run in any case. The numbers are 1-based, so IpsecSaNo "3" reads IpsecSaInfoList(2).
        ' CorrespondencePartAddressNo and ProtocolAssignNo must also be numeric and in range here,
        ' or CInt and the list lookups throw.
        If Integer.TryParse(myEditIpsecPolicyInfo.IpsecSaNo, myNo) Then
            'ポリシー設定　鍵交換方式(IKEv1, IKEv2)を選択の場合、認証方法にPSKを選択した状態で相手先アドレス設定適用先最適状態で相手先アドレス設定画面形式<PSK>選択
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev1") _
            OrElse myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev2") Then
                ' With PSK, the referenced peer must hold a key in the format it names: Ascii
                ' needs PreSharedKey and Hex needs PreSharedKeyHex, while any other format value
                ' passes. For example, peer "2" (PfsInfoList(1)) set to Hex with an empty
                ' PreSharedKeyHex fails with error No2.
                If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchangeAuth.Equals("Psk") Then
                    Select Case myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).PreSharedKeyString
                        Case "Ascii"
                            If 0 >= myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).PreSharedKey.Length Then
                                '組合せエラー2
                                myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo2", "")
                                Return False
                            End If
                        Case "Hex"
                            If 0 >= myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).PreSharedKeyHex.Length Then
                                '組合せエラー2
                                myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo2", "")
                                Return False
                            End If
                    End Select
                End If
                'ポリシー設定で設定した鍵交換方式(IKEv1, IKEv2)と認証方法(証明書)の組合せが不一致の場合
                If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchangeAuth.Equals("Cert") Then
                    ''IPsec対向相手先で設定した事前共有鍵、または識別子が入っていたら
                    If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).PreSharedKey.Length > 0 Then
                        ' With certificate authentication under IKEv1 or IKEv2, the peer must
                        ' carry neither a pre-shared key (error No3, checked first) nor a KeyId
                        ' (error No6).
                        myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo3", "")
                        Return False
                    End If
                    If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).KeyId.Length > 0 Then
                        myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo6", "")
                        Return False
                    End If
                End If
            End If

            'ポリシー設定　鍵交換方式(IKAv1)を選択の場合、モードがアグレッシブ,認証方法がPSKの時に相手先アドレス設定の形式が範囲、サブネットの場合、事前共有鍵／識別子として存在するかをチェックする
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev1") _
            AndAlso (myTcpipGeneral.Ipsec.Ike1.NegotiationMode.Equals("Aggressive") And myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchangeAuth.Equals("Psk")) Then
                ' Needs an IKEv1 SA using PSK while the negotiation mode is Aggressive. The mode
                ' is a single setting under Ipsec.Ike1, not a field of the SA. Under these
                ' conditions a Range or Subnet peer must have a KeyId, or error No4 is shown.
                If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Range") _
                OrElse myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Subnet") Then
                    If 0 >= myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).KeyId.Length Then
                        '必須エラー
                        myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo4", "")
                        Return False
                    End If
                End If
            End If

            'ポリシー設定　鍵交換方式(IKEv2)を選択の場合、認証方法がPSKの時に相手先アドレス設定の形式が範囲、サブネットの場合、事前共有鍵／識別子として存在するかをチェックする
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev2") _
            AndAlso myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchangeAuth.Equals("Psk") Then
                ' The IKEv2 form of the check above, with no mode condition: PSK with a Range or
                ' Subnet peer requires a KeyId, or error No5 is shown.
                If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Range") _
                OrElse myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Subnet") Then
                    If 0 >= myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).KeyId.Length Then
                        '必須エラー
                        myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo5", "")
                        Return False
                    End If
                End If
            End If

            '鍵交換方式にIKEを選択している場合、プロトコル設定にて[ポート指定方式]が”範囲”が選択されていたらエラー
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Ikev1") _
            OrElse myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Manual") Then
                ' Applies to Ikev1 and Manual SAs only, so an Ikev2 SA may use a protocol entry
                ' whose PortAssign is Range. The protocol entry read is
                ' ProtocolAssignList(ProtocolAssignNo - 1).
                If myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Item(CInt(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).PortAssign.Equals("Range") Then
                    '組合せエラー7-1
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo7", "")
                    Return False
                End If
            End If

            '鍵交換方式にマニュアルを選択している場合、相手先アドレス設定の形式が範囲、サブネットの場合はエラー
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).KeyExchange.Equals("Manual") Then
                ' Manual keying accepts only peer address types other than Range and Subnet.
                ' Because this check runs before the tunnel check, a Manual tunnel SA with a
                ' Subnet peer reports No9, not No8.
                If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Range") _
                OrElse myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Subnet") Then
                    '組合せエラー9-1
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo9", "")
                    Return False
                End If
            End If


            'ポリシー設定で、生成した[IPsec SA]の[カプセル設定]が”トンネル”を選択した場合、
            'ポリシー設定で選択した[相手先アドレス設定]のパラメータ中(フィールド？)にて[形式]のラジオボタンで”範囲”,”サブネット”が選択されていたらエラーメッセージを表示（「OK」のみ）
            If myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(myEditIpsecPolicyInfo.IpsecSaNo) - 1).CapsuleMode.Equals("Tunnel") Then
                ' This check does not depend on the key exchange method: a Tunnel-mode SA rejects
                ' Range and Subnet peers with No8.
                If myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Range") _
                OrElse myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpsecAddrType.Equals("Subnet") Then
                    '組合せエラー8-1
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo8", "")
                    Return False
                End If
            End If
        End If

            'ICMP(v6)設定の[エラーパケット通過]が”有効”の場合、　【B】 ポリシー設定にて[プロトコル設定]のプロトコル種類が”icmp(v6)”かつ [動作]が”Protect”の場合 チェックなしエラー表示
            '組合せエラー-10
            If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmp.Equals("On") Then
                ' Runs whether or not an SA number is set. With ICMP pass-through On, a Protect
                ' policy may not use an Icmp protocol entry (No10); the next check does the same
                ' for Icmp6 under the ICMPv6 switch (No11).
                If (myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Item(CInt(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).ProtocolDiscrimination.Equals("Icmp")) AndAlso cmbAction.SelectedValue.ToString.Equals("Protect") Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo10", "")
                    Return False
                End If
            End If
            '組合せエラー-11
            If myTcpipGeneral.Ipsec.IpsecPolicy.IpsecSettingPassedIcmpV6.Equals("On") Then
                If (myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Item(CInt(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).ProtocolDiscrimination.Equals("Icmp6")) AndAlso cmbAction.SelectedValue.ToString.Equals("Protect") Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo11", "")
                    Return False
                End If
            End If

            'ポリシー設定　プロトコル選択のプロトコル種類がICMPの場合に、対向アドレス設定に指定したアドレスがIPv4でない場合は設定不可。【組み合わせチェック-12】
            If (myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Item(CInt(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).ProtocolDiscrimination.Equals("Icmp")) Then
                If Not (Ipv4AddressFormat(myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpAddress)) Then
                    'ポリシー設定　プロトコル選択のプロトコル種類がICMPの場合に、対向アドレス設定に指定したアドレスがIPv4でない場合は設定不可　組み合わせエラー.[12]
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo12", "")
                    Return False
                End If
            End If

            'ポリシー設定　プロトコル選択のプロトコル種類がICMPv6の場合に、対向アドレス設定に指定したアドレスがIPv4の場合は設定不可。【組み合わせチェック-13】
            If (myTcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Item(CInt(myEditIpsecPolicyInfo.ProtocolAssignNo) - 1).ProtocolDiscrimination.Equals("Icmp6")) Then
                If (Ipv4AddressFormat(myTcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Item(CInt(myEditIpsecPolicyInfo.CorrespondencePartAddressNo) - 1).IpAddress)) Then
                    'ポリシー設定　プロトコル選択のプロトコル種類がICMPv6の場合に、対向アドレス設定に指定したアドレスがIPv4の場合は設定不可　組み合わせエラー.[13]
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo13", "")
                    Return False
                End If
            End If

            '動作=”Reject”の場合に、有効になっていた方向設定=”Send”,"Both"の場合にエラー【組み合わせチェック14】
            If cmbAction.SelectedValue.Equals("Reject") Then
                ' Reject is accepted only with a direction other than Send or Both.
                If cmbDetection.SelectedValue.Equals("Send") OrElse cmbDetection.SelectedValue.Equals("Both") Then
                    myMessageBox.ShowErrorMsg("Message_ErrorIpsecPolicy_CombinationErrorNo14", "")
                    cmbAction.Focus()
                    Return False
                End If
            End If

        ' All checks passed; without an SA number only the SA combination checks were skipped.
        Return True
    End Function

    ''' <summary>
    ''' Load is where the properties the caller set first reach the controls, so they have to be
    ''' assigned between New and ShowDialog.
    ''' </summary>
    Private Sub FIpsecPolicy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ObjectToGUI()
    End Sub

    ''' <summary> 通信相手先IsEntry,Noを画面にセット </summary>
    ''' <remarks></remarks>
    ''' <history>  2012.04.10 TCPIP対応 
    ''' 	</history>
    Private Sub SetPfsInfoNo()
        Dim iNo As Integer

        ' And evaluates all three parts; a failed parse leaves iNo at 0, which the range test then
        ' rejects. Only 1 to 10 is accepted: "3" shows PfsInfoList(2) as "3:" plus its name, while
        ' "0", "11" or "" leave txtPfs unchanged.
        If Int32.TryParse(myEditIpsecPolicyInfo.CorrespondencePartAddressNo, iNo) And iNo > 0 And 11 > iNo Then
            ' If the entry is not registered, the previous txtPfs text stays in place instead of
            ' being cleared.
            If myPfsInfoList(iNo - 1).IsEntry Then
                txtPfs.Text = iNo.ToString & ":" & myPfsInfoList(iNo - 1).Name
            End If
        End If
    End Sub

    ''' <summary> プロトコルIsEntry,Noを画面にセット </summary>
    ''' <remarks></remarks>
    ''' <history>  2012.04.10 TCPIP対応 
    ''' 	</history>
    Private Sub SetProtocolAssignNo()
        Dim iNo As Integer

        ' Same 1 to 10 rule as SetPfsInfoNo; for example, ProtocolAssignNo "10" reads
        ' ProtocolAssignList(9).
        If Int32.TryParse(myEditIpsecPolicyInfo.ProtocolAssignNo, iNo) And iNo > 0 And 11 > iNo Then
            If myProtocolAssignList(iNo - 1).IsEntry Then
                txtProtocol.Text = iNo.ToString & ":" & myProtocolAssignList(iNo - 1).Name
            End If
        End If
    End Sub

    ''' <summary> IpsecSAIsEntry,Noを画面にセット </summary>
    ''' <remarks></remarks>
    ''' <history>  2012.04.10 TCPIP対応 
    ''' 	</history>
    Private Sub SetIpsecSaNo()
        Dim iNo As Integer

        ' Same rule for the SA. txtSa also keeps its old text when the entry is not registered.
        If Int32.TryParse(myEditIpsecPolicyInfo.IpsecSaNo, iNo) And iNo > 0 And 11 > iNo Then
            If myIpsecSaInfoList(iNo - 1).IsEntry Then
                txtSa.Text = iNo.ToString & ":" & myIpsecSaInfoList(iNo - 1).Name
            End If
        End If
    End Sub

    ''' <summary> 使用可、使用不可設定 </summary>
    ''' <remarks></remarks>
    ''' <history>
    '''</history>
    Private Sub SetEnable()
        ' Only Protect uses an SA, so the SA label, box and button are enabled for that action
        ' alone.
        If cmbAction.SelectedValue.ToString.Equals("Protect") Then
            lblSa_Acs.Enabled = True
            txtSa.Enabled = True
            btnSa.Enabled = True
        Else
            lblSa_Acs.Enabled = False

            txtSa.Enabled = False
            btnSa.Enabled = False
            ' Clearing the text makes the SA box look empty, and chkIkeSetting skips the
            ' required-SA check for actions other than Protect.
            txtSa.Text = ""
        End If

    End Sub

    ''' <summary> 動作選択によるアクティブ設定 </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <history>
    '''</history>
    Private Sub cmbAction_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAction.SelectedIndexChanged
        ' Fires whenever the selected index changes, including when the assignment in ObjectToGUI
        ' moves the selection, so the SA row follows both loading and user changes.
        Call SetEnable()
    End Sub

    ''' <summary>フォーマットチェック(IPV4)処理</summary>
    ''' <param name="Ipv4Address">Ipアドレス</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Function Ipv4AddressFormat(ByVal Ipv4Address As String) As Boolean
        Dim mySplitData() As String = Ipv4Address.Split(Convert.ToChar("."))

        If 4 <> mySplitData.Length Then
            Return False
        End If

        Dim iErrorValue As Integer

        For i As Integer = 0 To 3
            If Not Integer.TryParse(mySplitData(i), iErrorValue) Then
                '範囲外エラー
                Return False
            Else
                If Not ((255 >= iErrorValue)) Then
                    '範囲外エラー
                    Return False
                End If
                If Not (0 <= iErrorValue) Then
                    '範囲外エラー
                    Return False
                End If
            End If
        Next
        Return True
    End Function

#End Region

End Class
End Namespace
