' Lets the user pick one speed-dial destination for an address setting and shows its number, name,
' send mode, address and icon in labels. ObjectToGUI stores the current selection, parameter info
' and device info, takes the entries from the device data, fills a ListView with the entries that
' may be chosen, and then refreshes the labels through DispData. The ListView is built in code and
' handed to the FSelectList dialog that the browse button opens. The dialog's answer is mapped
' back to an entry and shown again. The selection string, parameter info, device info and entry
' collection are shared by the methods, so ObjectToGUI must run before the browse button is used
' or GUIToObject reads the selection back.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter

Namespace GUI.Setting.Address.UserControl
    Partial Public Class UCtlSelectDial
        Inherits System.Windows.Forms.UserControl

#Region " コンストラクタ "
        Public Sub New()

            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            ' myInit runs after InitializeComponent because it uses lblSendModeImage and
            ' ctlIconList, which the designer code creates.
            myInit()
        End Sub

#End Region

#Region " 変数 "
        ''' <summary>選択した短縮sNo</summary>
        Private mySelectAbbrNo As String

        ''' <summary>機器情報</summary>
        Private myDeviceInfo As CDevice
        ''' <summary>パラメータ情報</summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>短縮宛先コレクション</summary>
        Private myAbbrCollection As CAbbrCollection

        ''' <summary>リストビュー</summary>
        Private myAbbrList As ListView

#End Region

#Region " Private method "
        ''' <summary>初期処理</summary>
        Private Sub myInit()
            ' The icon indexes that DispData sets later refer to this image list, including
            ' ImageIndexNoEntry when no entry matches.
            lblSendModeImage.ImageList = ctlIconList.Items

            mySelectAbbrNo = ""
            ' The ListView is created here and only filled by CreateListView. This control uses it
            ' as the row source it passes to FSelectList, and its columns are added once, before
            ' any rows.
            myAbbrList = New ListView()
            InitListView()
        End Sub

#End Region

#Region " ColumnInit "
        ''' <summary>
        ''' Each call appends one more asterisk to the number caption, so calling it twice shows
        ''' two.
        ''' </summary>
        Public Sub InitControl()
            ' Mod 2014/03/03 Fed-Be
            lblTitleAbbrNo.Text &= "*"
        End Sub

#End Region

#Region " 変換 "
        ''' <summary>
        ''' The parameter and device fields must be set before CreateListView and DispData, because
        ''' IsView and the row text read them. The selection is kept in stored-number form,
        ''' matching AbbrNo; a key that holds the display number (as keys picked through Browse
        ''' used to) keeps it, and it matches DispAbbrNo.
        ''' </summary>
        Public Sub ObjectToGUI(ByVal objAddressInfo As CAddressInfo, _
                                ByVal objParameterInfo As CParameterInfo, _
                                ByVal objDeviceInfo As CDevice, _
                                ByVal enmSendGroupType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType, _
                                ByVal enmTargetModelType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType, _
                                Optional ByVal _IsVLANCall As Boolean = False)
            ' アドレス情報
            mySelectAbbrNo = objAddressInfo.AbbrNo

            ' パラメータ情報
            myParameterInfo = objParameterInfo
            ' 機器情報
            myDeviceInfo = objDeviceInfo
            ' 短縮宛先コレクション
            If _IsVLANCall = True Then
                ' The VLAN flag picks which data set, DeviceDataVLAN or DeviceData, supplies the
                ' entries that the list, the labels and the browse lookup all search.
                myAbbrCollection = myDeviceInfo.DeviceDataVLAN.Address.AbbrCollection.Copy()
            Else
                myAbbrCollection = myDeviceInfo.DeviceData.Address.AbbrCollection.Copy()
            End If

            ' リスト設定
            Me.CreateListView(enmSendGroupType, enmTargetModelType)
            ' データ表示
            Me.DispData()
        End Sub
        ''' <summary>
        ''' Writes back the stored-form number. If the user never browsed, this is the value
        ''' ObjectToGUI read. If the dialog's answer matched no entry, the value is left as it was.
        ''' </summary>
        Public Sub GUIToObject(ByRef objAddressInfo As CAddressInfo)
            ' アドレス情報
            objAddressInfo.AbbrNo = mySelectAbbrNo
        End Sub
#End Region

#Region " InitListView "
        ''' <summary>ListViewの初期化</summary>
        Private Sub InitListView()
            ' リストビューのカラムを追加
            ' ListColumn_Select
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_Select", "", ""), 80, HorizontalAlignment.Left)
            ' ListColumn_DialNo
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_DialNo", "", ""), 80, HorizontalAlignment.Left)
            ' ListColumn_DialName
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_DialName", "", ""), 200, HorizontalAlignment.Left)
            ' ListColumn_SendMode
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_SendMode", "", ""), 120, HorizontalAlignment.Left)
            ' ListColumn_Address
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left)
        End Sub
#End Region

#Region " CreateListView "
        Private Sub CreateListView(ByVal enmSendGroupType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType, _
                                    ByVal enmTargetModelType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType)
            Dim objListItem As ListViewItem
            Dim iCount As Integer = 0

            ' リストビュー初期化
            myAbbrList.BeginUpdate()
            ' Clearing first means a second ObjectToGUI call replaces the old rows instead of
            ' adding to them.
            myAbbrList.Items.Clear()
            ' With no sorter, the rows keep the order in which the collection yields its entries.
            myAbbrList.ListViewItemSorter = Nothing

            ' 短縮No順にリストを表示
            For Each objAbbr As CAbbr In myAbbrCollection
                If Me.IsView(objAbbr, enmSendGroupType, enmTargetModelType) = True Then
                    ' The first cell is left blank for the Select column. The next four cells
                    ' follow the column order: display number, name, send mode and address.
                    objListItem = myAbbrList.Items.Add("")

                    objListItem.SubItems.Add(objAbbr.DispAbbrNo)
                    objListItem.SubItems.Add(objAbbr.Name)
                    objListItem.SubItems.Add(myParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode))
                    objListItem.SubItems.Add(myParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing))

                    ' The Tag keeps the stored number while the visible cell shows DispAbbrNo, so
                    ' each row carries both forms.
                    objListItem.Tag = objAbbr.AbbrNo
                    iCount = iCount + 1
                End If
            Next

            myAbbrList.EndUpdate()

        End Sub
#End Region

#Region " IsView "
        ''' <summary>
        ''' Decides whether an entry may be offered. Unregistered entries never are, and the eight
        ''' send modes in the first case always are. The IP fax, SIP and WebDAV modes are offered
        ''' only when the stored device supports them, and every other mode is hidden. For example,
        ''' a SIP_to entry on a device for which IsSupportSipFax returns False is left out.
        ''' </summary>
        Private Function IsView(ByVal objAbbr As CAbbr, _
                                ByVal enmSendGroupType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendGroupType, _
                                ByVal enmTargetModelType As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.TargetModelType) As Boolean
            ' 登録チェック
            If objAbbr.IsEntry = False Then
                Return False
            End If

            Select Case objAbbr.WhatIsMySendMode
                Case DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.Scan_Email_to, _
                        DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.Fax_to, _
                        DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.Fax_Server_to, _
                        DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.Fax_Server_to_with_Relay, _
                        DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.Scan_Smb_to, _
                        DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.Scan_Ftp_to, _
                        DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.Iw_Ftp_to, _
                        DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.OffDevice_Folder_to

                    Return True

                Case DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.FaxIP_to
                    If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) = False Then
                        Return False
                    End If

                    Return True

                Case DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.SIP_to
                    If myParameterInfo.IsSupportSipFax(myDeviceInfo) = False Then
                        Return False
                    End If

                    Return True

                Case DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.SendModeType.Scan_Webdav_to
                    If myParameterInfo.IsSupportWebDAV(myDeviceInfo) = False Then
                        Return False
                    End If

                    Return True

                Case Else
                    Return False
            End Select

        End Function

#End Region

#Region " DispData "
        ''' <summary>
        ''' Labels are reset first, so a selection that matches no entry leaves them blank with the
        ''' no-entry icon rather than showing the previous entry.
        ''' </summary>
        Private Sub DispData()
            ' データクリア
            lblAbbrNo.Text = ""
            lblAbbrName.Text = ""
            lblSendMode.Text = ""
            lblAddress.Text = ""
            lblSendModeImage.ImageIndex = ctlIconList.ImageIndexNoEntry

            ' 短縮NoからAbbrを取得し、データ表示
            For Each objAbbr As CAbbr In myAbbrCollection
                ' The search covers the whole collection, not just the rows IsView let into the
                ' list, and it accepts either form of the number. For example, a selection of "12"
                ' matches an entry whose AbbrNo or DispAbbrNo is "12".
                If objAbbr.AbbrNo = mySelectAbbrNo OrElse objAbbr.DispAbbrNo = mySelectAbbrNo Then
                    lblAbbrNo.Text = objAbbr.DispAbbrNo
                    lblAbbrName.Text = objAbbr.Name
                    lblSendMode.Text = myParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode)
                    lblAddress.Text = myParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing)

                    ' The icon index comes from UCtlIconListAddress.GetImageIndex for this entry
                    ' and is resolved in the image list set up in myInit.
                    lblSendModeImage.ImageIndex = UCtlIconListAddress.GetImageIndex(objAbbr)
                    ' If numbers repeat, the first matching entry is shown.
                    Exit For
                End If
            Next

            ' Focus goes to the browse button after every refresh, including the one that
            ' ObjectToGUI triggers.
            btnBrowse_AcsD.Focus()
        End Sub

#End Region

#Region " イベント処理 "
        ''' <summary>
        ''' The dialog lists display numbers, so it gets the current entry's display number to
        ''' preselect, and the choice it returns is turned back into that entry's stored number.
        ''' </summary>
        Private Sub btnBrowse_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse_AcsD.Click
            ' リスト画面表示
            ' TreeItem_AddressSetting
            Dim FSelDia As FSelectList

            ' The dialog is given the same ListView that CreateListView filled, so it receives
            ' only the entries IsView allowed.
            FSelDia = New FSelectList(Me.ParentForm, myParameterInfo, myDeviceInfo, myAbbrList, "TreeItem_AddressSetting", FSelectList.DataType.SelectDial)
            ' This stays empty when no entry matches the current selection.
            FSelDia.SelectedID = ""
            For Each objAbbr As CAbbr In myAbbrCollection
                If objAbbr.AbbrNo = mySelectAbbrNo OrElse objAbbr.DispAbbrNo = mySelectAbbrNo Then
                    FSelDia.SelectedID = objAbbr.DispAbbrNo
                    Exit For
                End If
            Next

            If FSelDia.ShowDialog() = Windows.Forms.DialogResult.OK Then
                For Each objAbbr As CAbbr In myAbbrCollection
                    ' Only display numbers are compared here. If no entry matches, mySelectAbbrNo
                    ' keeps its previous value, although DispData still runs.
                    If objAbbr.DispAbbrNo = FSelDia.SelectedID Then
                        mySelectAbbrNo = objAbbr.AbbrNo
                        Exit For
                    End If
                Next
                Me.DispData()
            End If
            ' Dispose runs whether or not the user confirmed, because a form shown with ShowDialog
            ' is not released when it closes.
            FSelDia.Dispose()
        End Sub
#End Region

    End Class
End Namespace
