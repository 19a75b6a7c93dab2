' Shows one speed-dial entry and lets the user pick another through the FSelectList dialog.
' ObjectToGUI must run first. It stores the parameter and device objects, takes the entry
' collection from VLAN or normal device data, fills a private ListView with the entries IsView
' lets through, and shows the current entry via DispData. The browse handler passes that ListView
' to the dialog and maps the returned display number back to a stored number, which GUIToObject
' then writes out. The device, parameter and collection fields stay unset until ObjectToGUI runs,
' so the browse button and DispData depend on that call order.
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.Setting.Address.UserControl
    Public Class UCtlSelectDial
        '****************************************************
        '* Member
        '****************************************************
        Private mySelectAbbrNo As String

        Private myDeviceInfo As CDevice
        Private myParameterInfo As CParameterInfo
        ''' <summary>
        ''' Serves both as the source of list rows and as the lookup table for DispData and the
        ''' browse handler; each ObjectToGUI call replaces it.
        ''' </summary>
        Private myAbbrCollection As Device.Address.CAbbrCollection
        ''' <summary>
        ''' Built in myInit and refilled by CreateListView, this list is the set of rows handed to
        ''' FSelectList for the user to choose from.
        ''' </summary>
        Private myAbbrList As ListView

        '****************************************************
        '* Public

        Public Sub New()
            ' この呼び出しはデザイナで必要です。
            InitializeComponent()
            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub

        Private Sub myInit()
            'Image For SendMode
            lblSendModeImage.ImageList = ctlIconList.Items

            mySelectAbbrNo = String.Empty

            ' Columns are added only once here, and CreateListView clears only the items, so
            ' repeated ObjectToGUI calls keep the same five columns.
            myAbbrList = New ListView
            InitListView()

        End Sub

        Public Sub InitControl()
            ' Each call appends another asterisk to the title, so it is meant to run once per
            ' control.
            lblTitleAbbrNo.Text = lblTitleAbbrNo.Text & "*"
        End Sub

        Public Sub ObjectToGUI(ByVal objAddressInfo As Device.Address.Parameter.CAddressInfo, ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As CDevice, ByVal enmSendGroupType As Device.Common.CEnumDefine.SendGroupType, ByVal enmTargetModelType As Device.Common.CEnumDefine.TargetModelType, Optional ByVal _IsVLANCall As Boolean = False)

            ' The selection is held as the stored number, and DispData compares it with
            ' AbbrNo.
            mySelectAbbrNo = objAddressInfo.AbbrNo
            myParameterInfo = objParameterInfo
            myDeviceInfo = objDeviceInfo

            ' VLAN callers read the address book from DeviceDataVLAN and all others read
            ' DeviceData; both paths need myDeviceInfo, which is set just above.
            If _IsVLANCall = True Then
                myAbbrCollection = myDeviceInfo.DeviceDataVLAN.Address.AbbrCollection.Copy()
            Else
                myAbbrCollection = myDeviceInfo.DeviceData.Address.AbbrCollection.Copy()
            End If

            ' CreateListView and DispData both read myParameterInfo, so they must run after the
            ' fields above are assigned.
            CreateListView(enmSendGroupType, enmTargetModelType)

            DispData()
        End Sub

        Public Sub GUIToObject(ByRef objAddressInfo As Device.Address.Parameter.CAddressInfo)
            ' Writes back whatever number this control holds: the one loaded in ObjectToGUI, or
            ' the stored number of the entry chosen in the dialog.
            objAddressInfo.AbbrNo = mySelectAbbrNo
        End Sub

        Private Sub InitListView()
            ' The column order matches the subitems added in CreateListView: an empty select cell,
            ' display number, name, send mode name, then address.
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_Select", "", ""), 80, HorizontalAlignment.Left)
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_DialNo", "", ""), 80, HorizontalAlignment.Left)
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_DialName", "", ""), 200, HorizontalAlignment.Left)
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_SendMode", "", ""), 120, HorizontalAlignment.Left)
            ' A width of -2 makes the ListView size this last column automatically instead of
            ' using a fixed width.
            myAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_Address", "", ""), -2, HorizontalAlignment.Left)
        End Sub

        Private Sub CreateListView(ByVal enmSendGroupType As Device.Common.CEnumDefine.SendGroupType, ByVal enmTargetModelType As Device.Common.CEnumDefine.TargetModelType)
            'Create New ListView Item
            Dim intSelectedIndex As Integer = 0

            myAbbrList.BeginUpdate()
            myAbbrList.Items.Clear()
            ' With the sorter removed, rows stay in collection order as they are added between
            ' BeginUpdate and EndUpdate.
            myAbbrList.ListViewItemSorter = Nothing

            For Each objAbbr As Device.Address.CAbbr In myAbbrCollection
                If IsView(objAbbr, enmSendGroupType, enmTargetModelType) Then
                    ' The first cell is left blank to fill the select column.
                    Dim objItem As ListViewItem = myAbbrList.Items.Add(String.Empty)
                    objItem.SubItems.Add(objAbbr.DispAbbrNo)
                    objItem.SubItems.Add(objAbbr.Name)
                    objItem.SubItems.Add(myParameterInfo.GetSendModeNameSpeedDial(objAbbr.SendConfiguration.AddressInfo.SendMode))
                    objItem.SubItems.Add(myParameterInfo.GetAddressPhone(objAbbr.SendConfiguration.AddressInfo, Nothing, Nothing))
                    ' The row shows DispAbbrNo but carries the stored AbbrNo in Tag, so the two
                    ' numbers stay paired for each row.
                    objItem.Tag = objAbbr.AbbrNo

                    intSelectedIndex = intSelectedIndex + 1
                End If
            Next
            myAbbrList.EndUpdate()
        End Sub

        Private Function IsView(ByVal objAbbr As Device.Address.CAbbr, ByVal enmSendGroupType As Device.Common.CEnumDefine.SendGroupType, ByVal enmTargetModelType As Device.Common.CEnumDefine.TargetModelType) As Boolean

            ' Entries that are not registered are never listed.
            If objAbbr.IsEntry Then

                ' The plain transmission modes are always shown. IP fax, SIP fax and WebDAV modes
                ' are shown only when the device parameters report support. Any mode not named
                ' here falls through to False.
                Select Case objAbbr.WhatIsMySendMode()
                    Case Device.Common.CEnumDefine.SendModeType.Image_Abbr_Transmission,
                         Device.Common.CEnumDefine.SendModeType.FTP_Abbr_Transmission,
                         Device.Common.CEnumDefine.SendModeType.SMB_Abbr_Transmission,
                         Device.Common.CEnumDefine.SendModeType.Mail_Abbr_Transmission,
                         Device.Common.CEnumDefine.SendModeType.I_FAX_Abbr_Transmission,
                         Device.Common.CEnumDefine.SendModeType.Fax_G3_Image_Abbr_Transmission,
                         Device.Common.CEnumDefine.SendModeType.Fax_G3_PC_Fax_RX_Abbr_Transmission,
                         Device.Common.CEnumDefine.SendModeType.WSD_Abbr_Transmission
                        Return True

                    Case Device.Common.CEnumDefine.SendModeType.Fax_IP_FAX_Direct_Image_Abbr_Transmission
                        '------------------
                        'Check IpAddress Fax Services in DeviceParameter
                        If myParameterInfo.IsSupportIPAddressFax(myDeviceInfo) = False Then
                            Return False
                        End If
                        Return True

                    Case Device.Common.CEnumDefine.SendModeType.Fax_SIP_FAX_Direct_Image_Abbr_Transmission
                        '------------------
                        'Check Sip Fax Services in DeviceParameter
                        If myParameterInfo.IsSupportSipFax(myDeviceInfo) = False Then
                            Return False
                        End If
                        Return True

                    Case Device.Common.CEnumDefine.SendModeType.WebDAV_Abbr_Transmission
                        'Check WebDAV Services in DeviceParameter
                        If myParameterInfo.IsSupportWebDAV(myDeviceInfo) = False Then
                            Return False
                        End If
                        Return True
                End Select

            End If
            Return False
        End Function

        Private Sub DispData()
            'Clear
            lblAbbrNo.Text = String.Empty
            lblAbbrName.Text = String.Empty
            lblSendMode.Text = String.Empty
            lblAddress.Text = String.Empty
            ' When no entry matches, the labels stay empty and the icon shows the no-entry image.
            lblSendModeImage.ImageIndex = ctlIconList.ImageIndexNoEntry

            'Disp
            For Each value As Device.Address.CAbbr In myAbbrCollection
                ' The first entry with a matching stored number wins.
                If value.AbbrNo = mySelectAbbrNo Then
                    lblAbbrNo.Text = value.DispAbbrNo
                    lblAbbrName.Text = value.Name
                    lblSendMode.Text = myParameterInfo.GetSendModeNameSpeedDial(value.SendConfiguration.AddressInfo.SendMode)
                    lblAddress.Text = myParameterInfo.GetAddressPhone(value.SendConfiguration.AddressInfo, Nothing, Nothing)
                    lblSendModeImage.ImageIndex = UCtlIconListAddress.GetImageIndex(value)
                    Exit For
                End If
            Next

            ' Focus returns to the browse button after every refresh, including the one run from
            ' ObjectToGUI.
            btnBrowse_AcsD.Focus()
        End Sub

        Private Sub btnBrowse_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse_AcsD.Click
            ' The selection changes only on OK, so Cancel keeps the previous number and display.
            ' The dialog's number column shows DispAbbrNo, so the shown number goes in and the
            ' stored number of the chosen entry is taken back.
            Dim frmList As New FSelectList(Me.ParentForm, myParameterInfo, myDeviceInfo, myAbbrList, "TreeItem_AddressSetting", FSelectList.DataType.SelectDial)
            frmList.SelectedID = lblAbbrNo.Text

            ' If no entry has the returned display number, mySelectAbbrNo keeps its old value and
            ' DispData redraws the same entry.
            If frmList.ShowDialog = Windows.Forms.DialogResult.OK Then
                For Each value As Device.Address.CAbbr In myAbbrCollection
                    If value.DispAbbrNo = frmList.SelectedID Then
                        mySelectAbbrNo = value.AbbrNo
                        Exit For
                    End If
                Next
                DispData()
            End If
            ' The dialog is disposed after both OK and Cancel.
            frmList.Dispose()
        End Sub
    End Class
End Namespace
