' Shows the IKEv1 and IKEv2 settings of a TCP/IP settings object as two list rows, one per IKE
' version, with its encryption and authentication algorithms, and lets the user edit a row in a
' dialog or reset it to defaults. InitControl must run first, because it builds the columns, the
' message box and the counter format. SetData then keeps the live object plus a copy, and
' DispListView redraws the rows from the live object. Edits and clears change the live object,
' redraw the list and raise DataChanged. GetData and GetValue return the live values while the
' control is enabled and the copy otherwise, and the edit and clear actions are locked for an IKE
' version that an entered IPsec policy uses through its SA.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.Ipsec
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminListIke

#Region "定数定義 "

    ''' <summary>
    ''' Column ids handed to CListColumn in CreateListColumns; DispListView adds subitems in this
    ''' same order, so the text lands under the matching header.
    ''' </summary>
    Private Const SUBITEM_NUMBER As Integer = 0
    Private Const SUBITEM_ENCRYPTION As Integer = 1
    Private Const SUBITEM_AUTHENTICATION As Integer = 2

#End Region

#Region "変数定義"

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Size of IkeInfoList, set by GetDataCount; it is 0 when the model has no list, and
    ''' DispCounter prints it.
    ''' </summary>
    Private myDataCount As Integer
    Private myDispSpread As DoDispValueOnSpread
    Private myTcpipGeneral As CTcpipGeneral
    ''' <summary>
    ''' Snapshot taken in SetData that edits never touch; GetData and GetValue fall back to it while
    ''' the control is disabled.
    ''' </summary>
    Private myOriginalTcpipGeneral As CTcpipGeneral
    Private myListColumnCollection As CListView.CListColumnCollection
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Format string filled by DispCounter; it stays Nothing until InitControl runs, and
    ''' String.Format then throws, so SetData must come after InitControl.
    ''' </summary>
    Private myDispCounterResource As String

    ''' <summary>
    ''' Last selected row, 0 for IKEv1 and 1 for IKEv2, defaulting to 0. It survives the Items.Clear
    ''' in DispListView, which lets the redraw reselect the row and keeps the button rules tied to
    ''' it.
    ''' </summary>
    Private mySelectedIndex As Integer

#End Region

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Raised only after a confirmed clear or an edit dialog closed with OK, after the live object
    ''' has already changed.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Passed to the edit dialog, and while True it keeps AES-XCBC out of the authentication
    ''' column.
    ''' </summary>
    Private myIsFipsMode As Boolean
    Public Property IsFipsMode() As Boolean
        Get
            Return myIsFipsMode
        End Get
        Set(ByVal value As Boolean)
            myIsFipsMode = value
        End Set
    End Property

    ''' <summary>
    ''' Passed unchanged to the FIkeSetting constructor together with IsSparrowDevice.
    ''' </summary>
    Private myIsSparrowBKDevice As Boolean
    Public Property IsSparrowBKDevice() As Boolean
        Get
            Return myIsSparrowBKDevice
        End Get
        Set(ByVal value As Boolean)
            myIsSparrowBKDevice = value
        End Set
    End Property

    Private myIsSparrowDevice As Boolean
    Public Property IsSparrowDevice() As Boolean
        Get
            Return myIsSparrowDevice
        End Get
        Set(ByVal value As Boolean)
            myIsSparrowDevice = value
        End Set
    End Property

#End Region

#Region "Public Method"

    ''' <summary>
    ''' The caller's object is kept by reference, so clears made here write straight into it, while
    ''' Copy gives the independent snapshot that GetData and GetValue use when the control is
    ''' disabled.
    ''' </summary>
    Public Sub SetData(ByVal _TcpipGeneral As CTcpipGeneral)

        '引数を格納
        myTcpipGeneral = _TcpipGeneral
        myOriginalTcpipGeneral = _TcpipGeneral.Copy()

        'ListView表示
        DispListView()

    End Sub

    ''' <summary>
    ''' Rebuilds exactly two rows, row 0 for IKEv1 and row 1 for IKEv2, and then restores the
    ''' selection and button states, so mySelectedIndex must be 0 or 1 when this runs.
    ''' </summary>
    Public Sub DispListView()

        'ListViewの表示内容を設定

        Dim outListItem As New System.Windows.Forms.ListViewItem
        Me.Cursor = Cursors.WaitCursor

        ' Listをクリア
        lstSetting.BeginUpdate()
        lstSetting.Items.Clear()
        ' With no sorter the rows keep insertion order, so index 0 is always IKEv1, which the
        ' clear, edit and button code all rely on.
        lstSetting.ListViewItemSorter = Nothing

        'IKEv1情報取得
        outListItem.SubItems(0).Text = CResource.GetResource("Ipsec_Item_Ikev1", "", "")
        outListItem.SubItems.Add(GetEncryptionAlgorithmInfoItemData(myTcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo))
        outListItem.SubItems.Add(GetEspAuthAlgorithmInfoItemData(myTcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo))

        lstSetting.Items.Add(outListItem)

        '空のListViewItemを生成させる
        outListItem = New System.Windows.Forms.ListViewItem

        outListItem.SubItems(0).Text = CResource.GetResource("Ipsec_Item_Ikev2", "", "")

        'IKEv2取得
        outListItem.SubItems.Add(GetEncryptionAlgorithmInfoItemData(myTcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo))
        outListItem.SubItems.Add(GetEspAuthAlgorithmInfoItemData(myTcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo))

        lstSetting.Items.Add(outListItem)

        '選択されている行を選択する
        lstSetting.EndUpdate()
        ' Reselecting after EndUpdate puts back the row the user had before the clear, so
        ' SetButtonsEnabled below works on that single row.
        lstSetting.Items.Item(mySelectedIndex).Selected = True

        SetButtonsEnabled()
        GetDataCount()

        DispCounter()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub DispCounter()

        ' The second argument is the fixed 4 that IsFull also tests; with 3 IkeInfoList entries,
        ' {0} becomes "3" and {1} becomes "4". The label itself stays hidden after InitControl.
        Me.lblCount.Text = String.Format(myDispCounterResource, myDataCount.ToString, 4.ToString())

    End Sub

    Private Sub GetDataCount()

        ' Some models leave this list as Nothing, so the count falls back to 0 instead of
        ' throwing.
        If myTcpipGeneral.Ipsec.Ike.IkeInfoList Is Nothing Then
            'モデルによってリストがない場合nothingにしてある
            myDataCount = 0
        Else
            myDataCount = myTcpipGeneral.Ipsec.Ike.IkeInfoList.Count()
        End If

    End Sub

    ''' <summary>
    ''' Asks for edit and delete on only when exactly one row is selected, and for delete alone when
    ''' several are. For example, two selected rows give edit off and delete requested on. The two
    ''' helpers can still force either one off.
    ''' </summary>
    Public Sub SetButtonsEnabled()

        Select Case lstSetting.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1
                SetEnabledEditButton(True)
                SetEnabledDeleteButton(True)
            Case Else
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(True)
        End Select

    End Sub

    ''' <summary>
    ''' True once the list holds 4 or more rows, the same 4 that DispCounter prints as the limit.
    ''' </summary>
    Private Function IsFull() As Boolean
        If lstSetting.Items.Count >= 4 Then
            Return True
        Else
            Return False
        End If

    End Function


    ''' <summary>
    ''' Sets the button and its context menu item together, then turns both off when any entered
    ''' IPsec policy's SA uses the selected row's key exchange. The IKEv1 check runs only while
    ''' IPsec is enabled, and the IKEv2 check runs always. Before SetData, with no object, only
    ''' blnEnable applies.
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)

        btnEdit_AcsD.Enabled = blnEnable
        ctmEdit_AcsD.Enabled = blnEnable
        If Not myTcpipGeneral Is Nothing Then
            If mySelectedIndex = 0 Then
                If myTcpipGeneral.Ipsec.IsEnable() Then
                    For Each ipsecPolicy As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                        ' IpsecSaNo is a 1-based number held as text, so "3" reads
                        ' IpsecSaInfoList(2). A non-numeric value makes Convert.ToInt32 throw.
                        ' KeyExchange must exactly equal "Ikev1".
                        If ipsecPolicy.IsEntry AndAlso myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(ipsecPolicy.IpsecSaNo) - 1).KeyExchange.Equals("Ikev1") Then
                            btnEdit_AcsD.Enabled = False
                            ctmEdit_AcsD.Enabled = False
                        End If
                    Next
                End If
            ElseIf mySelectedIndex = 1 Then
                For Each ipsecPolicy As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                    If ipsecPolicy.IsEntry AndAlso myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(ipsecPolicy.IpsecSaNo) - 1).KeyExchange.Equals("Ikev2") Then
                        btnEdit_AcsD.Enabled = False
                        ctmEdit_AcsD.Enabled = False
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' A row whose IKE version is not entered always gets delete off, because nothing is there to
    ''' clear. An entered row gets blnEnable and then the same policy lock as edit, but here neither
    ''' version's check depends on IPsec being enabled.
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)
        If Not myTcpipGeneral Is Nothing Then
            If mySelectedIndex = 0 Then
                If myTcpipGeneral.Ipsec.Ike1.IsEntry Then
                    btnClear_Acs.Enabled = blnEnable
                    ctmClear_AcsD.Enabled = blnEnable
                    For Each ipsecPolicy As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                        If ipsecPolicy.IsEntry AndAlso myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(ipsecPolicy.IpsecSaNo) - 1).KeyExchange.Equals("Ikev1") Then
                            btnClear_Acs.Enabled = False
                            ctmClear_AcsD.Enabled = False
                        End If
                    Next
                Else
                    btnClear_Acs.Enabled = False
                    ctmClear_AcsD.Enabled = False
                End If
            ElseIf mySelectedIndex = 1 Then
                If myTcpipGeneral.Ipsec.Ike2.IsEntry Then
                    btnClear_Acs.Enabled = blnEnable
                    ctmClear_AcsD.Enabled = blnEnable
                    For Each ipsecPolicy As CIpsecPolicyInfo In myTcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList
                        If ipsecPolicy.IsEntry AndAlso myTcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(Convert.ToInt32(ipsecPolicy.IpsecSaNo) - 1).KeyExchange.Equals("Ikev2") Then
                            btnClear_Acs.Enabled = False
                            ctmClear_AcsD.Enabled = False
                        End If
                    Next
                Else
                    btnClear_Acs.Enabled = False
                    ctmClear_AcsD.Enabled = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Joins the enabled algorithm names with commas in the fixed order DES-CBC, 3DES-CBC, AES-CBC.
    ''' For example, only 3DES and AES on gives "&lt;3Des text&gt;,&lt;Aes text&gt;", and nothing on
    ''' gives "-".
    ''' </summary>
    Private Function GetEncryptionAlgorithmInfoItemData(ByVal EncryptionAlgorithmInfo As CEncryptionAlgorithmInfo) As String

        Dim result As String = ""
        If EncryptionAlgorithmInfo.IsDesCbc Then
            result = result + CResource.GetResource("Ipsec_Item_Descbc", "", "")
        End If
        If EncryptionAlgorithmInfo.IsDes3Cbc Then
            If result.Length > 0 Then result = result & ","
            result = result + CResource.GetResource("Ipsec_Item_3Descbc", "", "")
        End If
        If EncryptionAlgorithmInfo.IsAesCbc Then
            If result.Length > 0 Then result = result & ","
            result = result + CResource.GetResource("Ipsec_Item_Aescbc", "", "")
        End If
        If 0 >= result.Length Then
            'すべてがdisableの場合で設定項目が一つもない場合
            result = "-"
        End If
        Return result

    End Function

    ''' <summary>
    ''' Same joining for MD5, SHA1, SHA2 and then AES-XCBC. AES-XCBC is listed only while Ike2 is
    ''' entered and FIPS mode is off, and that test looks at Ike2 even when the IKEv1 row is being
    ''' built.
    ''' </summary>
    Private Function GetEspAuthAlgorithmInfoItemData(ByVal EspAuthAlgorithmInfo As CEspAuthAlgorithmInfo) As String

        Dim result As String = ""
        If EspAuthAlgorithmInfo.IsMd5 Then
            result = result + CResource.GetResource("Ipsec_Item_Md5", "", "")
        End If

        If EspAuthAlgorithmInfo.IsSha1 Then
            If result.Length > 0 Then result = result & ","
            result = result + CResource.GetResource("Ipsec_Item_Sha1", "", "")
        End If

        If EspAuthAlgorithmInfo.IsSha2 Then
            If result.Length > 0 Then result = result & ","
            result = result + CResource.GetResource("Ipsec_Item_Sha2", "", "")
        End If

        ' For example, with Ike2 entered, FIPS off and only SHA1 and AES-XCBC on, the cell reads
        ' "<Sha1 text>,<Aesxcbc text>".
        If myTcpipGeneral.Ipsec.Ike2.IsEntry AndAlso Not myIsFipsMode Then
            If EspAuthAlgorithmInfo.IsAesXcbc Then
                If result.Length > 0 Then result = result & ","
                result = result + CResource.GetResource("Ipsec_Item_Aesxcbc", "", "")
            End If
        End If

        If 0 >= result.Length Then
            'すべてがdisableの場合で設定項目が一つもない場合
            result = "-"
        End If
        Return result

    End Function

    ''' <summary>
    ''' Builds the one-line summary returned by GetText, shaped as "&lt;Ikev1 text&gt;:&lt;Enable or
    ''' Disable text&gt;,&lt;Ikev2 text&gt;:&lt;Enable or Disable text&gt;" from each version's
    ''' IsEntry.
    ''' </summary>
    Private Function DispListViewItem(ByVal oTcpipGeneral As CTcpipGeneral) As String

        Dim result As String

        If oTcpipGeneral.Ipsec.Ike1.IsEntry Then
            result = CResource.GetResource("Ipsec_Item_Ikev1", "", "") & ":" + CResource.GetResource("Enable", "", "")
        Else
            result = CResource.GetResource("Ipsec_Item_Ikev1", "", "") & ":" + CResource.GetResource("Disable", "", "")
        End If

        If oTcpipGeneral.Ipsec.Ike2.IsEntry Then
            result = result + "," & CResource.GetResource("Ipsec_Item_Ikev2", "", "") & ":" + CResource.GetResource("Enable", "", "")
        Else
            result = result + "," & CResource.GetResource("Ipsec_Item_Ikev2", "", "") & ":" + CResource.GetResource("Disable", "", "")
        End If
        Return result

    End Function

    ''' <summary>
    ''' Reads the row's Tag as an Int32; a Tag of Nothing converts to 0.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As System.Windows.Forms.ListViewItem) As Integer
        'Itemのタグに配列のインデックスが入っていますので
        Return Convert.ToInt32(intListViewItem.Tag)
    End Function

    Private intObjectIndex As Integer

    ''' <summary>
    ''' Reads or replaces the IkeInfoList entry at intObjectIndex, so that index must be inside the
    ''' list.
    ''' </summary>
    Private Property GetObject() As CIkeInfo
        Get

            Return myTcpipGeneral.Ipsec.Ike.IkeInfoList(intObjectIndex)

        End Get
        Set(ByVal value As CIkeInfo)

            myTcpipGeneral.Ipsec.Ike.IkeInfoList(intObjectIndex) = value

        End Set
    End Property

    ''' <summary>
    ''' Assigns Ike1 and Ike2 as references, not copies. The enabled flag chooses between the live
    ''' values and the snapshot from SetData.
    ''' </summary>
    Public Sub GetData(ByRef _TcpipGeneral As CTcpipGeneral)

        'データをオブジェクトに詰め込む
        If Me.Enabled Then
            _TcpipGeneral.Ipsec.Ike1 = myTcpipGeneral.Ipsec.Ike1
            _TcpipGeneral.Ipsec.Ike2 = myTcpipGeneral.Ipsec.Ike2
        Else
            _TcpipGeneral.Ipsec.Ike1 = myOriginalTcpipGeneral.Ipsec.Ike1
            _TcpipGeneral.Ipsec.Ike2 = myOriginalTcpipGeneral.Ipsec.Ike2
        End If

    End Sub

    Public Function GetText() As String
        Return Me.DispListViewItem(myTcpipGeneral)
    End Function

    ''' <summary>
    ''' Produces a flat string of field values, each followed by a comma. An entered version writes
    ''' all of its fields, while one that is not entered writes only its IsEntry, so two versions
    ''' both off give "False,False,". A version that is Nothing adds nothing.
    ''' </summary>
    Public Function CreateValueList(ByVal _TcpipGeneral As CTcpipGeneral) As String
        Dim result As String = ""


        If Not _TcpipGeneral.Ipsec.Ike1 Is Nothing Then
            If _TcpipGeneral.Ipsec.Ike1.IsEntry Then

                result = result & _TcpipGeneral.Ipsec.Ike1.IsEntry.ToString & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EffectiveTime & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.NegotiationMode & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo.DesCbc & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo.Des3Cbc & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo.AesCbc & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo.AesCbcKey & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.Md5 & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.Sha1 & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.Sha2 & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.Sha2Key & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.IsAesXcbc.ToString & ","
                result = result & _TcpipGeneral.Ipsec.Ike1.DiffieHellmanGroup & ","
            Else
                result = result & _TcpipGeneral.Ipsec.Ike1.IsEntry.ToString & ","
            End If
        End If

        If Not _TcpipGeneral.Ipsec.Ike2 Is Nothing Then
            ' The IKEv2 part has no NegotiationMode and writes four Diffie-Hellman slots where
            ' IKEv1 writes one group, so DiffieHellmanList must hold at least 4 entries.
            If _TcpipGeneral.Ipsec.Ike2.IsEntry Then

                result = result & _TcpipGeneral.Ipsec.Ike2.IsEntry.ToString & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EffectiveTime & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo.DesCbc & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo.Des3Cbc & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo.AesCbc & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo.AesCbcKey & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.Md5 & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.Sha1 & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.Sha2 & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.Sha2Key & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.IsAesXcbc.ToString & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.DiffieHellman.DiffieHellmanList(0).DiffieHellmanGroup & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.DiffieHellman.DiffieHellmanList(1).DiffieHellmanGroup & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.DiffieHellman.DiffieHellmanList(2).DiffieHellmanGroup & ","
                result = result & _TcpipGeneral.Ipsec.Ike2.DiffieHellman.DiffieHellmanList(3).DiffieHellmanGroup & ","
            Else
                result = result & _TcpipGeneral.Ipsec.Ike2.IsEntry.ToString & ","
            End If
        End If


        Return result
    End Function

    ''' <summary>
    ''' Same enabled-or-snapshot choice as GetData, applied to the string form built by
    ''' CreateValueList.
    ''' </summary>
    Public Function GetValue() As String
        If Me.Enabled Then
            Return Me.CreateValueList(myTcpipGeneral)
        Else
            Return Me.CreateValueList(myOriginalTcpipGeneral)
        End If

    End Function

#End Region

#Region "初期化処理"

    ''' <summary>
    ''' The order matters: CreateListColumns must run before InitListView, because ResetListColumns
    ''' loops over the collection it creates. The separator line and the counter label are hidden
    ''' here.
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, Optional ByVal enmDispSpread As DoDispValueOnSpread = DoDispValueOnSpread.Yes)

        '変数を保存
        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread

        'カラムオブジェクト作成
        CreateListColumns()

        'ListView初期化
        InitListView()

        'メッセージボックス作成
        myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)

        myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")

        ctmLine1.Visible = False
        ' Menu captions come from resource keys prefixed by GetNameSpace; the clear item uses the
        ' key "ctmClear_Acs".
        ctmEdit_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
        ctmClear_AcsD.Text = CResource.GetResource(GetNameSpace() & "ctmClear_Acs", "", "")

        lblCount.Visible = False

    End Sub

    ''' <summary>
    ''' Fixed prefix joined to control names to form resource keys.
    ''' </summary>
    Private Function GetNameSpace() As String
        Return "DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlIpsecIke."
    End Function

    Private Sub InitListView()

        CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, False)

        'カラム設定
        ResetListColumns()

    End Sub

    Private Sub ResetListColumns()

        ' ListView.Clear drops the columns as well as the items, so all columns are added again
        ' from myListColumnCollection.
        lstSetting.Clear()

        Dim columns As System.Windows.Forms.ListView.ColumnHeaderCollection = Me.lstSetting.Columns

        For Each column As CListView.CListColumn In myListColumnCollection

            column.AddColumn(columns)

        Next

    End Sub

    Private Sub CreateListColumns()

        myListColumnCollection = New CListView.CListColumnCollection

        ' Column widths are 60 for the IKE name and 200 each for the two algorithm columns.
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ColumnName_Ike", "", ""), 60, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_ENCRYPTION, CResource.GetResource("ColumnName_EncryptionAlgorithm", "", ""), 200, HorizontalAlignment.Left, True))
        myListColumnCollection.Add(New CListView.CListColumn(SUBITEM_AUTHENTICATION, CResource.GetResource("ColumnName_AuthenticationAlgorithm", "", ""), 200, HorizontalAlignment.Left, True))

    End Sub

#End Region

#Region "ボタン、メニュー処理"

    ' クリアボタン押下
    Private Sub btnClear_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Yes/Noメッセージを表示
        If myMessageBox.ShowYesNoMsg("Message_ClearItem") = Windows.Forms.DialogResult.Yes Then

            ' クリアデータ
            If Me.lstSetting.SelectedItems.Count > 0 Then
                ' Only the first selected row counts: index 0 resets IKEv1, and any other index
                ' resets IKEv2. Both get IsEntry False, EffectiveTime "600", every algorithm off
                ' and group "Group1".
                If Me.lstSetting.SelectedItems(0).Index = 0 Then
                    'index 0(IKEv1)を対象にしている

                    myTcpipGeneral.Ipsec.Ike1.IsEntry = False
                    myTcpipGeneral.Ipsec.Ike1.NegotiationMode = "Off"
                    myTcpipGeneral.Ipsec.Ike1.EffectiveTime = "600"
                    myTcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo.IsDesCbc = False
                    myTcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo.IsDes3Cbc = False
                    myTcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo.IsAesCbc = False
                    myTcpipGeneral.Ipsec.Ike1.EncryptionAlgorithmInfo.AesCbcKey = "Off"

                    myTcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.IsMd5 = False
                    myTcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.IsSha1 = False
                    myTcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.IsSha2 = False
                    myTcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.Sha2Key = "Off"
                    myTcpipGeneral.Ipsec.Ike1.EspAuthAlgorithmInfo.IsAesXcbc = False
                    myTcpipGeneral.Ipsec.Ike1.DiffieHellmanGroup = "Group1"
                Else
                    'index 1(IKEv2)を対象にしている
                    myTcpipGeneral.Ipsec.Ike2.IsEntry = False
                    myTcpipGeneral.Ipsec.Ike2.EffectiveTime = "600"
                    myTcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo.IsDesCbc = False
                    myTcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo.IsDes3Cbc = False
                    myTcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo.IsAesCbc = False
                    myTcpipGeneral.Ipsec.Ike2.EncryptionAlgorithmInfo.AesCbcKey = "Off"

                    myTcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.IsMd5 = False
                    myTcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.IsSha1 = False
                    myTcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.IsSha2 = False
                    myTcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.Sha2Key = "Off"
                    myTcpipGeneral.Ipsec.Ike2.EspAuthAlgorithmInfo.IsAesXcbc = False
                    ' IKEv2 keeps "Group1" only in the first slot and sets the other three to
                    ' "Off". The redraw and DataChanged below still run on Yes even if nothing was
                    ' selected.
                    myTcpipGeneral.Ipsec.Ike2.DiffieHellman.DiffieHellmanList(0).DiffieHellmanGroup = "Group1"
                    myTcpipGeneral.Ipsec.Ike2.DiffieHellman.DiffieHellmanList(1).DiffieHellmanGroup = "Off"
                    myTcpipGeneral.Ipsec.Ike2.DiffieHellman.DiffieHellmanList(2).DiffieHellmanGroup = "Off"
                    myTcpipGeneral.Ipsec.Ike2.DiffieHellman.DiffieHellmanList(3).DiffieHellmanGroup = "Off"

                End If
            End If

            ' 再表示                        
            DispListView()

            ' データ変更イベントを発生            
            RaiseEvent DataChanged(Me, e)

        End If

    End Sub

    ' 変更ボタン押下
    Private Sub btnEdit_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SelectedIndices(0) throws when nothing is selected. The menu and double-click paths
        ' avoid this because PerformClick does nothing while the button is disabled, and
        ' SetButtonsEnabled disables it when no row is selected.
        Dim selectedIndex As Integer = Me.lstSetting.SelectedIndices(0)

        Dim objSetting As FIkeSetting = Nothing

        Try

            If selectedIndex = 0 Then
                ' The True argument marks the IKEv1 row. The dialog works on copies, so Cancel
                ' leaves myTcpipGeneral unchanged, and OK replaces Ike1 with the dialog's object.
                objSetting = New FIkeSetting(myParameterInfo, True, myIsFipsMode, myIsSparrowDevice, myIsSparrowBKDevice)
                objSetting.EditIkeInfoIke1 = myTcpipGeneral.Ipsec.Ike1.Copy

                objSetting.TcpipGeneral = myTcpipGeneral.Copy

                If objSetting.ShowDialog = DialogResult.OK Then

                    myTcpipGeneral.Ipsec.Ike1 = objSetting.EditIkeInfoIke1
                    lstSetting.Focus()

                    ' データ変更イベントを発生            
                    RaiseEvent DataChanged(Me, e)

                End If

            Else
                ' For the IKEv2 row the dialog gets copies of both versions, and OK takes both
                ' back, so the dialog can change IKEv1 as well.
                objSetting = New FIkeSetting(myParameterInfo, False, myIsFipsMode, myIsSparrowDevice, myIsSparrowBKDevice)
                objSetting.EditIkeInfoIke1 = myTcpipGeneral.Ipsec.Ike1.Copy
                objSetting.EditIkeInfoIke2 = myTcpipGeneral.Ipsec.Ike2.Copy

                objSetting.TcpipGeneral = myTcpipGeneral.Copy

                If objSetting.ShowDialog = DialogResult.OK Then

                    myTcpipGeneral.Ipsec.Ike1 = objSetting.EditIkeInfoIke1
                    myTcpipGeneral.Ipsec.Ike2 = objSetting.EditIkeInfoIke2
                    lstSetting.Focus()

                    ' データ変更イベントを発生            
                    RaiseEvent DataChanged(Me, e)

                End If
            End If

            ' Redraws whatever the dialog result was, which also recomputes the button locks
            ' against any new policy usage.
            DispListView()

        Finally
            ' Runs even when the dialog throws, so the form is always disposed.
            objSetting.Dispose()
            objSetting = Nothing
        End Try

    End Sub

    ' 変更メニュークリック
    Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' 変更ボタン押下処理を実行
        btnEdit_AcsD.PerformClick()

    End Sub

    ' 削除メニュークリック
    Private Sub ctmRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' クリアボタン押下処理を実行
        btnClear_Acs.PerformClick()


    End Sub

    ' Listダブルクリック
    Private Sub lstSetting_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        ' 変更ボタン押下処理を実行
        btnEdit_AcsD.PerformClick()
        ' Runs after the dialog closes, so the button states match the new data.
        SetButtonsEnabled()

    End Sub

    ' Listキーアップ
    Private Sub lstSetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        SetButtonsEnabled()
    End Sub

    ' Listマウス
    Private Sub lstSetting_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        SetButtonsEnabled()
    End Sub

    ' Listの選択行が変わる
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' An empty selection leaves the previous index in place, so the next redraw can still
        ' reselect a valid row.
        If Me.lstSetting.SelectedItems.Count > 0 Then
            mySelectedIndex = Me.lstSetting.SelectedItems(0).Index
        End If
    End Sub

#End Region


End Class
End Namespace
