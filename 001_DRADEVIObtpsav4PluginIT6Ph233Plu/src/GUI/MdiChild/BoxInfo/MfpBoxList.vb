' Shows the device's user boxes as rows of a sortable list view, each row starting with its edit
' status followed by the visible columns' values. The constructor styles the form, builds the
' columns and per-column sort modes, and builds the box-count separator string; the Load event and
' Refrash both call DispListView to rebuild the rows. DispListView reads the boxes from
' m_DeviceInfo, turns each column's ItemNo into text through GetItemData using m_ParameterInfo for
' labels, and finishes by sorting through DoSort.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CBox
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library.CFormUtility
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box
Imports DRADEVIO.bt.psa.v2.Library.GUI.ListViewLibrary
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV751

Namespace GUI.MdiChild.BoxInfo

Public Class MfpBoxList
    Inherits AbstractMfpView

    ''' <summary>
    ''' Sort mode per list view column position, filled by InitListView and handed to every new
    ''' comparer in DoSort.
    ''' </summary>
    Private myColumnModes() As CListViewComparer.EComparerMode

    Private mySpltUnit As String  'ボックス数の表示に使われるユニット

    Public Sub New(ByVal _DeviceManagementInfo As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   ByVal _DeviceInfo As CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        InitializeComponent()
        myInit()
    End Sub

    Private Sub myInit()
        'コントロールスタイルの設定
        SetControlStyle(Me, Me.ToolTip1)
        'リストビューの設定
        InitListView()

        ' PadLeft(1) leaves a one-character string unchanged, so the value is space, slash, space.
        mySpltUnit = " ".PadLeft(1) + "/" + " ".PadLeft(1)
    End Sub

    Private Sub InitListView()
        'Box一覧リストビューコントロールスタイルの設定
        SetListViewStyle(Me.lstBox, Nothing, Nothing, True)

        'カラム定義
        ResetListColumns(Me.m_ParameterInfo.BoxListColumn, Me.lstBox)

        'カラムの型設定
        ReDim myColumnModes(5)

        myColumnModes(0) = CListViewComparer.EComparerMode.FLGSORT_STRING
        myColumnModes(1) = CListViewComparer.EComparerMode.FLGSORT_NUMERIC
        myColumnModes(2) = CListViewComparer.EComparerMode.FLGSORT_STRING
        myColumnModes(3) = CListViewComparer.EComparerMode.FLGSORT_STRING
        myColumnModes(4) = CListViewComparer.EComparerMode.FLGSORT_STRING
        myColumnModes(5) = CListViewComparer.EComparerMode.FLGSORT_STRING
    End Sub

    Private Function UserBoxCount() As Integer
        Return Me.m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Count
    End Function

    Private Function BulletinBoardBoxCount() As Integer
        Return Me.m_DeviceInfo.DeviceData.DeviceBox.BulletinBoardBoxList.Count
    End Function

    Private Function RelayBoxCount() As Integer
        Return Me.m_DeviceInfo.DeviceData.DeviceBox.RelayBoxList.Count
    End Function

    Private Function UserBoxObject(ByVal intIndex As Integer) As CBoxInfo
        Return Me.m_DeviceInfo.DeviceData.DeviceBox.UserBoxList.Item(intIndex)
    End Function

    Private Function BulletinBoardBoxObject(ByVal intIndex As Integer) As CBoxInfo
        Return Me.m_DeviceInfo.DeviceData.DeviceBox.BulletinBoardBoxList.Item(intIndex)
    End Function

    Private Function RelayBoxObject(ByVal intIndex As Integer) As CBoxInfo
        Return Me.m_DeviceInfo.DeviceData.DeviceBox.RelayBoxList.Item(intIndex)
    End Function

    '----------------------------------------------------------------------
    ' リストビューの表示
    '----------------------------------------------------------------------
    Public Sub DispListView()
        Dim myListItem As ListViewItem

        Me.Cursor = Cursors.WaitCursor
        With Me.lstBox
            .BeginUpdate()
            .Items.Clear()
            ' The sorter is removed while rows are added and a new one is installed by DoSort
            ' after EndUpdate, so sorting happens once on the finished list.
            .ListViewItemSorter = Nothing
            
            '===============================================================
            '=== ユーザボックス
            '===============================================================
            If UserBoxCount() > 0 Then
                For ii As Integer = 0 To UserBoxCount() - 1
                    ' Item number 0 falls to Case Else in GetItemData, so the row starts empty and
                    ' its text is set just below.
                    myListItem = .Items.Add(GetItemData(UserBoxObject(ii), 0))
                    ' Column 0 shows the edit status: flgDel and flgNew get their own messages,
                    ' and any other flag gets the flgChange message.
                    If UserBoxObject(ii).EditFlag = EEditFlag.flgDel Then
                        myListItem.Text = Me.m_ParameterInfo.GetStatusMessage(EEditFlag.flgDel)
                    ElseIf UserBoxObject(ii).EditFlag = EEditFlag.flgNew Then
                        myListItem.Text = Me.m_ParameterInfo.GetStatusMessage(EEditFlag.flgNew)
                    Else
                        myListItem.Text = Me.m_ParameterInfo.GetStatusMessage(EEditFlag.flgChange)
                    End If
                    ' Starts at 1 because column 0 is the status text set above; hidden columns
                    ' add no sub-item, and each visible column's ItemNo picks the value in
                    ' GetItemData.
                    For jj As Integer = 1 To Me.m_ParameterInfo.BoxListColumn.Count - 1
                        If Me.m_ParameterInfo.BoxListColumn.Item(jj).ColumnVisible Then
                            myListItem.SubItems.Add(GetItemData(UserBoxObject(ii), Me.m_ParameterInfo.BoxListColumn.Item(jj).ItemNo))
                        End If
                    Next jj
                    ' Keeps the box's index in UserBoxList on the row, since sorting moves rows
                    ' away from their insertion order.
                    myListItem.Tag = ii
                Next ii
            End If

        End With

        Me.lstBox.EndUpdate()
        'ソート
        DoSort()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' MAPでの対応方法が未確定の為暫定処理
    ''' </summary>
    Private Function GetItemData(ByVal objBoxInfo As CBoxInfo, ByVal intItemNo As Integer) As String
        ' Item numbers 1 to 7 map to box fields; any other number, including 0, yields an empty
        ' string.
        Select Case intItemNo
            Case 1 'ID
                Return objBoxInfo.BoxID
            Case 2    'ボックス名
                Return objBoxInfo.ComInf.BoxName
            Case 3    '属性
                Return Me.m_ParameterInfo.GetBoxAttribute(objBoxInfo.ComInf.BoxAttribute.Attribute)
            Case 4    'ユーザー名
                ' Group boxes always show " - " for the user name, and other boxes show it only
                ' when the stored name is empty.
                If IsBoxAttributeGroup(objBoxInfo.ComInf.BoxAttribute.Attribute) Then
                    Return " - "
                Else
                    If objBoxInfo.CreateInf.UserName = "" Then
                        Return " - "
                    Else
                        Return objBoxInfo.CreateInf.UserName
                    End If
                End If
            Case 5    '追跡ID
                ' The tracking ID is shown only for group boxes; every other attribute shows " -
                ' ".
                If IsBoxAttributeGroup(objBoxInfo.ComInf.BoxAttribute.Attribute) Then
                    Return objBoxInfo.TrackID
                Else
                    Return " - "
                End If
            Case 6
                ' Flags in cases 6 and 7 become the configured on or off text rather than True or
                ' False.
                If objBoxInfo.IsGenFormatAutoCnv Then
                    Return Me.m_ParameterInfo.OnMessage
                Else
                    Return Me.m_ParameterInfo.OffMessage
                End If
            Case 7    '暗号化
                If objBoxInfo.IsSmbEncryption Then
                    Return Me.m_ParameterInfo.OnMessage
                Else
                    Return Me.m_ParameterInfo.OffMessage
                End If
            Case Else
                Return ""
        End Select
    End Function

    Private Function IsBoxAttributeGroup(ByVal strAttribute As String) As Boolean
        ' Exact, case-sensitive match, so for example "group" is not treated as a group box.
        If strAttribute = "Group" Then
            Return True
        End If
        Return False
    End Function

    Private Sub MfpBoxInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Builds the list when the form first loads.
        DispListView()
    End Sub

    Private Sub DoSort()
        ' Each sort uses a fresh comparer built from the six column modes.
        Me.lstBox.ListViewItemSorter = New CListViewComparer(myColumnModes)
        Me.lstBox.Sort()
    End Sub

    Public Sub Refrash()
        ' Rebuilds every row from the current box data and re-sorts, so edit status changes made
        ' since the last display are reflected.
        DispListView()
    End Sub

End Class
End Namespace
