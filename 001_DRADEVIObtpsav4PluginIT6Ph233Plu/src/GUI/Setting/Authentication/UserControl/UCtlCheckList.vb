' User control that shows on/off function items in a checked list box and keeps each item's
' CheckState in a table keyed by resource key. A caller clears the list with BeginUpdate, adds
' items with SetData in display order, starts change tracking with EndUpdate, and later reads each
' item back with GetData. myItemIndex maps a list position to its key and myItemState maps the key
' to its state, so both must be filled in the same order as the list items.
Namespace GUI.Setting.Authentication.UserControl
    Public Class UCtlCheckList
        '----------------------------------------------------------------------
        ' 定数定義
        '----------------------------------------------------------------------
        Public Const ITEM_ColorPrint As String = "ListColumn_ColorEnabled"
        ''' <summary>
        ''' Each ITEM_ value is a resource key: SetData looks it up for the displayed text and also
        ''' uses it as the key for the item's state.
        ''' </summary>
        Public Const ITEM_BwPrint As String = "ListColumn_BwEnabled"
        Public Const ITEM_Copy As String = "ListColumn_CopyEnabled"
        Public Const ITEM_Scan As String = "ListColumn_ScanEnabled"
        Public Const ITEM_FaxSend As String = "ListColumn_FaxEnabled"
        Public Const ITEM_Box As String = "ListColumn_BoxEnabled"
        Public Const ITEM_Print As String = "ListColumn_PrintEnabled"
        ''V3.5.0.0_40
        Public Const ITEM_PrintSend As String = "ListColumn_PrinterSendEnabled"
        Public Const ITEM_ColorSend As String = "ListColumn_ColorSendEnabled"
        Public Const ITEM_ScanToUSBSend As String = "ListColumn_ScanToUSBSendEnabled"
        Public Const ITEM_ScanAddressManualInput As String = "ListColumn_ScanAddressManualInput"
        Public Const ITEM_MobilePrint As String = "ListColumn_MobilePrint"
        Public Const ITEM_EnableWebBrowser As String = "ListColumn_EnableWebBrowser"
        Public Const ITEM_EnableAuthDevice As String = "ListColumn_EnableAuthDevice"
        Public Const ITEM_EnableUsbRead As String = "ListColumn_EnableUSBtoBox"
        Public Const ITEM_EnableFileUpload As String = "ListColumn_EnableFileUpload"
        Public Const ITEM_EnableFileDownload As String = "ListColumn_EnableFileDownload"
        '----------------------------------------------------------------------
        ' メンバー定義 
        '----------------------------------------------------------------------
        Private myItemIndex As New Hashtable
        ''' <summary>
        ''' myItemIndex maps list position to key, and myItemState maps key to CheckState.
        ''' BeginUpdate clears neither, and Hashtable.Add throws on a repeated key, so each key can
        ''' be set once per control instance.
        ''' </summary>
        Private myItemState As New Hashtable
        '----------------------------------------------------------------------
        ' コンストラクタ
        '----------------------------------------------------------------------
        Public Sub New()

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
        End Sub


        '----------------------------------------------------------------------
        ' メソッド定義
        '----------------------------------------------------------------------
        Public Sub BeginUpdate()
            ' 描画開始
            Me.clbList.BeginUpdate()
            ' リストを空にする
            Me.clbList.Items.Clear()
            ' 描画終了
            Me.clbList.EndUpdate()
        End Sub

        ''' <summary>
        ''' The ItemCheck handler is attached only here, after the SetData calls, so stored states
        ''' follow the user's changes from this point on.
        ''' </summary>
        Public Sub EndUpdate()
            ' 選択状態が変更した場合
            AddHandler Me.clbList.ItemCheck, AddressOf clbList_ItemCheck
        End Sub

        Public Sub SetData(ByVal strItem As String, ByVal blnEnable As Boolean, ByVal objCheckBox As Parameter.CCheckBox)
            Dim iIndex As Integer


            ' The next position equals the number of items stored so far, e.g. the third SetData
            ' call gets 2. This matches the list index Items.Add gives it, because both grow
            ' together.
            iIndex = Me.myItemState.Count
            ' アイテムのインデックスを登録する
            Me.myItemIndex.Add(iIndex, strItem)
            ' 状態の保持配列に登録する
            If objCheckBox.CheckState = CheckState.Indeterminate Then
                ' An Indeterminate check box keeps that state whatever blnEnable is; otherwise
                ' blnEnable picks Checked or Unchecked.
                Me.myItemState.Add(strItem, objCheckBox.CheckState)
            Else
                If blnEnable = True Then
                    Me.myItemState.Add(strItem, CheckState.Checked)
                Else
                    Me.myItemState.Add(strItem, CheckState.Unchecked)
                End If
            End If
            ' The list shows the resource text for the key, with the state just stored.
            Me.clbList.Items.Add(Library.CResource.GetResource(strItem, "", ""), CType(Me.myItemState.Item(strItem), CheckState))
        End Sub

        ''' <summary>
        ''' Writes the stored state into objCheckBox and derives blnEnable: only Checked gives True,
        ''' while Indeterminate and Unchecked give False. An unknown key yields Nothing from the
        ''' Hashtable, which converts to CheckState.Unchecked.
        ''' </summary>
        Public Sub GetData(ByVal strItem As String, ByRef blnEnable As Boolean, ByRef objCheckBox As Parameter.CCheckBox)
            '初期化
            objCheckBox.CheckState = CType(Me.myItemState.Item(strItem), CheckState)

            Select Case objCheckBox.CheckState
                Case CheckState.Checked
                    blnEnable = True
                Case CheckState.Indeterminate
                    blnEnable = False
                Case CheckState.Unchecked
                    blnEnable = False
            End Select
        End Sub

        Private Sub clbList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
            ' ItemCheck fires before the check changes, so e.NewValue is stored rather than the
            ' list's current state. The key is looked up through the index of the changed item.
            Me.myItemState(System.Convert.ToString(Me.myItemIndex(e.Index))) = e.NewValue
        End Sub

    End Class
End Namespace
