' Lets the user pick one group destination and shows its number and name. ObjectToGUI reads the
' current group number, takes the group entries from the device data, fills a code-built ListView
' with registered groups and refreshes the labels. The browse button hands that ListView to
' FSelectList and takes back the chosen number. The selection is held and returned in display form
' (DispGroupAbbrNo), and GUIToObject hands back a plain string for the caller to store.
' ObjectToGUI must run first, because the other methods read the fields it sets.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter

Namespace GUI.Setting.Address.UserControl
    Partial Public Class UCtlSelectGroup
        Inherits System.Windows.Forms.UserControl

#Region " コンストラクタ "

        Public Sub New()

            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            'UCtlでのメソッド呼び出し。
            myInit()

        End Sub

#End Region

#Region " 変数 "
        ''' <summary>選択したグループ短縮No</summary>
        Private mySelectGroupNo As String

        ''' <summary>機器情報</summary>
        Private myDeviceInfo As CDevice
        ''' <summary>パラメータ情報</summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>グループ宛先コレクション</summary>
        Private myGroupAbbrCollection As CGroupAbbrCollection

        ''' <summary>リストビュー</summary>
        Private myGroupAbbrList As ListView
#End Region

#Region " Private method "
        ''' <summary>初期処理</summary>
        Private Sub myInit()
            mySelectGroupNo = ""
            ' The ListView only carries rows for FSelectList. Its three columns are added once
            ' here, before CreateListView adds any rows.
            myGroupAbbrList = New ListView()
            InitListView()
        End Sub

#End Region

#Region " ColumnInit "
        ''' <summary>
        ''' Each call appends one more asterisk to the group number caption.
        ''' </summary>
        Public Sub InitControl()
            ' Mod 2014/03/03 Fed-Be
            lblTitleGroupNo.Text &= "*"
        End Sub
#End Region

#Region " 変換 "
        ''' <summary>
        ''' Returns the display-form number held by the control. After browsing, this is exactly the
        ''' dialog's SelectedID, even if no group has that number.
        ''' </summary>
        Public Sub GUIToObject(ByRef strGroupAbbr As String)
            strGroupAbbr = mySelectGroupNo
        End Sub

        Public Sub ObjectToGUI(ByVal objAddressInfo As CAddressInfo, _
                                ByVal objParameterInfo As CParameterInfo, _
                                ByVal objDeviceInfo As CDevice, _
                                ByVal enmSendGroupType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType, _
                                ByVal enmTargetModelType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType, _
                                Optional ByVal _IsVLANCall As Boolean = False)

            ' The selection is taken in display form, and DispData and the browse dialog compare
            ' and exchange only this form.
            mySelectGroupNo = objAddressInfo.DispGroupAbbrNo
            ' パラメータ情報
            myParameterInfo = objParameterInfo
            ' 機器情報
            myDeviceInfo = objDeviceInfo
            ' グループ宛先コレクション
            If _IsVLANCall = True Then
                ' The VLAN flag decides whether the groups come from DeviceDataVLAN or DeviceData.
                myGroupAbbrCollection = myDeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Copy()
            Else
                myGroupAbbrCollection = myDeviceInfo.DeviceData.Address.GroupAbbrCollection.Copy()
            End If

            ' リスト設定
            Me.CreateListView(enmSendGroupType, enmTargetModelType)
            ' データ表示
            Me.DispData()
        End Sub


#End Region

#Region " InitListView "
        ''' <summary>ListViewの初期化</summary>
        Private Sub InitListView()
            ' リストビューのカラムを追加
            ' ListColumn_Select
            myGroupAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_Select", "", ""), 80, HorizontalAlignment.Left)
            ' ListColumn_GroupNo
            myGroupAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_GroupNo", "", ""), 120, HorizontalAlignment.Left)
            ' ListColumn_GroupName
            myGroupAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_GroupName", "", ""), -2, HorizontalAlignment.Left)
        End Sub
#End Region

#Region " CreateListView "
        Private Sub CreateListView(ByVal enmSendGroupType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType, _
                                    ByVal enmTargetModelType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType)
            Dim objListItem As ListViewItem
            Dim iCount As Integer = 0

            ' リストビュー初期化
            myGroupAbbrList.BeginUpdate()
            ' Clearing first lets a repeated ObjectToGUI call replace the rows, and removing the
            ' sorter keeps the collection's order.
            myGroupAbbrList.Items.Clear()
            myGroupAbbrList.ListViewItemSorter = Nothing

            ' 短縮No順にリストを表示
            For Each objGroupAbbr As CGroupAbbr In myGroupAbbrCollection
                If Me.IsView(objGroupAbbr, enmSendGroupType, enmTargetModelType) = True Then
                    ' Each row gets a blank Select cell, followed by the display number, the name
                    ' and the send group name from GetSendGroupName.
                    objListItem = myGroupAbbrList.Items.Add("")

                    objListItem.SubItems.Add(objGroupAbbr.DispGroupAbbrNo)
                    objListItem.SubItems.Add(objGroupAbbr.Name)
                    objListItem.SubItems.Add(myParameterInfo.GetSendGroupName(objGroupAbbr.SendGroup))

                    ' The Tag holds the stored GroupAbbrNo while the text shows the display
                    ' number.
                    objListItem.Tag = objGroupAbbr.GroupAbbrNo
                    iCount = iCount + 1
                End If
            Next

            myGroupAbbrList.EndUpdate()
        End Sub
#End Region

#Region " IsView "
        ''' <summary>表示するかどうかのFlagを返す</summary>
        Private Function IsView(ByVal objGroupAbbr As CGroupAbbr, _
                                ByVal enmSendGroupType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType, _
                                ByVal enmTargetModelType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType) As Boolean
            ' 登録チェック
            If objGroupAbbr.IsEntry = False Then
                ' Unregistered groups are left out. Every registered group is listed, whatever its
                ' send group or the target model.
                Return False
            End If

            Return True
        End Function

#End Region

#Region " DispData "
        ''' <summary>
        ''' Both labels are blanked first, so a selection that matches no group's display number
        ''' leaves them empty.
        ''' </summary>
        Private Sub DispData()
            ' データクリア
            lblGroupNo.Text = ""
            lblGroupName.Text = ""

            ' グループ短縮NoからAbbrを取得し、データ表示
            For Each objGroupAbbr As CGroupAbbr In myGroupAbbrCollection
                ' Only the display number is compared. When numbers repeat, the first group in
                ' collection order is shown.
                If objGroupAbbr.DispGroupAbbrNo = mySelectGroupNo Then
                    lblGroupNo.Text = objGroupAbbr.DispGroupAbbrNo
                    lblGroupName.Text = objGroupAbbr.Name
                    Exit For
                End If
            Next

            ' Focus moves to the browse button after each refresh, including the one that
            ' ObjectToGUI triggers.
            btnBrowse_AcsD.Focus()
        End Sub

#End Region

#Region " イベント処理 "
        Private Sub btnBrowse_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse_AcsD.Click
            ' リスト画面表示
            ' TreeItem_GroupSetting
            Dim FSelDia As FSelectList

            FSelDia = New FSelectList(Me.ParentForm, myParameterInfo, myDeviceInfo, myGroupAbbrList, "TreeItem_GroupSetting", FSelectList.DataType.SelectGroup)
            ' The current display number is passed unchanged to preselect a row, because the
            ' dialog and this control use the same form.
            FSelDia.SelectedID = mySelectGroupNo

            If FSelDia.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The returned value is stored without being looked up, and DispData then decides
                ' whether any group is shown.
                mySelectGroupNo = FSelDia.SelectedID
                Me.DispData()
            End If
        End Sub
#End Region

    End Class
End Namespace
