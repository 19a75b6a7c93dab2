' Shows a device's user boxes in a sortable list view, one row per box. The constructor builds the
' form, then myInit styles it, lays out the columns from the parameter settings and fixes a sort
' mode for each column. DispListView clears and refills the list from GetItemData, using only the
' visible columns, and then DoSort reorders it. DispListView runs from the load handler and from
' Refrash. Box data comes from m_DeviceInfo, while column layout and label texts come from
' m_ParameterInfo; both are supplied to the base view by the constructor.
Imports DRADEVIO.bt.psa.v2.Library.CCommonClass
Imports DRADEVIO.bt.psa.v2.Library.GUI.ListViewLibrary
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.MdiChild.BoxInfo

  Public Class MfpBoxList
    Inherits AbstractMfpView

#Region "変数"
    'カラム設定
    Private myColumnModes() As CListViewComparer.EComparerMode

    '単位などに使う記号を取得するための変数
    Private mySpltUnit As String
#End Region

#Region "初期処理"
    ''' <summary>
    ''' InitializeComponent has to run before myInit, because myInit styles lstBox and ToolTip1.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
      MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

      ' この呼び出しは、Windows フォーム デザイナで必要です。
      InitializeComponent()

      ' InitializeComponent() 呼び出しの後で初期化を追加します。
      myInit()

    End Sub

    ''' <summary>
    ''' Also builds mySpltUnit as a space, a slash and a space, giving " / ".
    ''' </summary>
    Private Sub myInit()
      Library.CFormUtility.SetControlStyle(Me, ToolTip1)

      ' ListView初期化
      InitListView()

      '単位などに使う記号を取得
      mySpltUnit = New String(" "c, 1) & "/" & New String(" "c, 1)
    End Sub
#End Region

#Region "ListViewに表示するための情報を整理する"
    Private Sub InitListView()
      Library.CFormUtility.SetListViewStyle(lstBox, Nothing, Nothing, True)

      'ListView設定(NWカードシリーズ向け)
      Utility.CBox.ResetListColumns(m_ParameterInfo.BoxListColumn, Me.lstBox)

      ' Indexes 0 to 5 cover six columns; only column 1 is compared as text and the others as
      ' numbers.
      ReDim myColumnModes(5)
      myColumnModes(0) = CListViewComparer.EComparerMode.NUM
      myColumnModes(1) = CListViewComparer.EComparerMode.STR
      myColumnModes(2) = CListViewComparer.EComparerMode.NUM
      myColumnModes(3) = CListViewComparer.EComparerMode.NUM
      myColumnModes(4) = CListViewComparer.EComparerMode.NUM
      myColumnModes(5) = CListViewComparer.EComparerMode.NUM

    End Sub
#End Region

#Region "データを取得する"

    Private Function UserBoxCount() As Integer
      Return Me.m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Count
    End Function
    Private Function BulletinBoardBoxCount() As Integer
      Return Me.m_DeviceInfo.DeviceData.DeviceBox.BulletinBoardBoxList.Count
    End Function
    Private Function RelayBoxCount() As Integer
      Return Me.m_DeviceInfo.DeviceData.DeviceBox.RelayBoxList.Count
    End Function

    Private Function UserBoxObject(ByVal intIndex As Integer) As DataObjectV719.Device.Box.CBoxInfo
      Return Me.m_DeviceInfo.DeviceData.DeviceBox.UserBoxList(intIndex)
    End Function
    Private Function BulletinBoardBoxObject(ByVal intIndex As Integer) As DataObjectV719.Device.Box.CBoxInfo
      Return Me.m_DeviceInfo.DeviceData.DeviceBox.BulletinBoardBoxList(intIndex)
    End Function
    Private Function RelayBoxObject(ByVal intIndex As Integer) As DataObjectV719.Device.Box.CBoxInfo
      Return Me.m_DeviceInfo.DeviceData.DeviceBox.RelayBoxList(intIndex)
    End Function
#End Region

#Region "描画"
    Public Sub DispListView()
      Dim oListItem As ListViewItem
      Dim i As Integer
      Dim j As Integer
      Me.Cursor = Cursors.WaitCursor
      Me.lstBox.BeginUpdate()
      Me.lstBox.Items.Clear()
      ' Clears the old sorter so rows are added in list order; DoSort installs a new one after
      ' EndUpdate.
      lstBox.ListViewItemSorter = Nothing

      If Me.UserBoxCount > 0 Then
        For i = 0 To UserBoxCount() - 1 Step 1
          ' GetItemData with 0 falls to Case Else and returns an empty string, so the row starts
          ' blank and the edit status below becomes its text.
          oListItem = lstBox.Items.Add(GetItemData(UserBoxObject(i), 0))

          ' 文字色と背景色修正
          If UserBoxObject(i).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add Then
            oListItem.Text = m_ParameterInfo.GetStatusMessage(DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Add)
          ElseIf UserBoxObject(i).EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None Then
            oListItem.Text = m_ParameterInfo.GetStatusMessage(DataObjectV719.Device.Common.CEnumDefine.EEditFlag.None)
          Else
            ' Any edit flag other than Add or None is shown with the Del message.
            oListItem.Text = m_ParameterInfo.GetStatusMessage(DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Del)
          End If
          ' Starts at 1 because column 0 holds the status. Hidden columns add no subitem, so
          ' subitem positions follow the visible columns only.
          For j = 1 To m_ParameterInfo.BoxListColumn.Count - 1 Step 1
            If m_ParameterInfo.BoxListColumn(j).ColumnVisible Then
              oListItem.SubItems.Add(GetItemData(UserBoxObject(i), m_ParameterInfo.BoxListColumn(j).ItemNo))
            End If
          Next
          ' Keeps the box's index in UserBoxList on the row, so it still points to the right box
          ' after sorting.
          oListItem.Tag = i
        Next
      End If

      lstBox.EndUpdate()
      Me.DoSort()
      Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "表示用データ作成"
    ''' <summary>
    ''' ListViewに表示する文字列を取得
    ''' </summary>
    ''' <param name="objBoxInfo"></param>
    ''' <param name="intItemNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetItemData(ByVal objBoxInfo As DataObjectV719.Device.Box.CBoxInfo, ByVal intItemNo As Integer) As String
      ' Maps a column's ItemNo to display text; 0 and any other unlisted number give an empty
      ' string.
      Select Case intItemNo
        Case 1 : Return objBoxInfo.BoxID                                                                                        'ボックス番号
        Case 2 : Return objBoxInfo.ComInf.BoxName                                                                               'ボックス名称
        Case 3 : Return m_ParameterInfo.GetBoxAttribute(objBoxInfo.ComInf.BoxAttribute.Attribute)                               'ボックスカテゴリー
        ' For a group box, column 4 shows " - " and column 5 shows TrackID; for other boxes it is
        ' the reverse, with " - " also used when the owner name is empty.
        Case 4 : If IsBoxAttributeGroup(objBoxInfo.ComInf.BoxAttribute.Attribute) = False Then                                  'グループ以外のボックス所有者
                   If objBoxInfo.CreateInf.UserName = "" Then : Return " - " : Else : Return objBoxInfo.CreateInf.UserName : End If
                 Else
                   Return " - "
                 End If
        Case 5 : If IsBoxAttributeGroup(objBoxInfo.ComInf.BoxAttribute.Attribute) Then                                         'グループボックス管理ID
                   Return objBoxInfo.TrackID
                 Else
                   Return " - "
                 End If
        ' Flags are shown with the on and off texts from the parameter settings rather than True
        ' or False.
        Case 6 : If objBoxInfo.IsGenFormatAutoCnv = True Then Return m_ParameterInfo.OnMessage Else Return m_ParameterInfo.OffMessage 'ファイル自動変換設定
        Case 7 : If objBoxInfo.IsSmbEncryption = True Then Return m_ParameterInfo.OnMessage Else Return m_ParameterInfo.OffMessage 'SMB暗号化
        Case Else : Return ""
      End Select
    End Function

#End Region

#Region "判別系"

    Private Function IsBoxAttributeGroup(ByVal strAttribute As String) As Boolean
      ' Only the exact text "Group" counts as a group; any other value, including an empty one,
      ' does not.
      If strAttribute = "Group" Then Return True
      Return False
    End Function

#End Region

#Region "イベント"
    Private Sub MfpBoxInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs)
      ' Draws the list when the form loads.
      Me.DispListView()
    End Sub
#End Region

#Region "ソート処理"
    Private Sub DoSort()
      ' Builds a new comparer from myColumnModes on each call, so the current modes apply every
      ' time the list is redrawn.
      Me.lstBox.ListViewItemSorter = New CListViewComparer(myColumnModes)
      Me.lstBox.Sort()
    End Sub
#End Region

#Region "データの再表示"
    ''' <summary>
    ''' Rebuilds the whole list from the current device data.
    ''' </summary>
    Public Sub Refrash()
      Me.DispListView()
    End Sub
#End Region

  End Class
End Namespace
