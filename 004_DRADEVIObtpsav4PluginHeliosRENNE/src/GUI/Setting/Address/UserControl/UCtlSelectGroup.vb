' Shows one group entry and lets the user pick another through FSelectList, with the group keyed
' by its display number. ObjectToGUI sets the parameter and device objects, loads the group
' collection from VLAN or normal device data, fills a private ListView for the dialog and shows
' the current group. GUIToObject returns the held number as a string. The same display number goes
' into the dialog, comes back unchanged and is matched in DispData, so no translation step exists
' here.
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace GUI.Setting.Address.UserControl
    Public Class UCtlSelectGroup
        '****************************************************
        '* Member
        '****************************************************
        Private mySelectGroupNo As String

        Private myDeviceInfo As CDevice
        Private myParameterInfo As CParameterInfo
        Private myGroupAbbrCollection As Device.Address.CGroupAbbrCollection
        ''' <summary>
        ''' Rows handed to FSelectList; its three columns are set once in myInit.
        ''' </summary>
        Private myGroupAbbrList As ListView

        '****************************************************
        '* Public

        Public Sub New()
            ' この呼び出しはデザイナで必要です。
            InitializeComponent()
            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub

        Private Sub myInit()
            mySelectGroupNo = String.Empty

            myGroupAbbrList = New ListView
            InitListView()

        End Sub

        Public Sub InitControl()
            ' Each call appends another asterisk to the title.
            lblTitleGroupNo.Text = lblTitleGroupNo.Text & "*"
        End Sub

        Public Sub GUIToObject(ByRef strGroupAbbr As String)
            strGroupAbbr = mySelectGroupNo
        End Sub

        Public Sub ObjectToGUI(ByVal objAddressInfo As Device.Address.Parameter.CAddressInfo, ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As CDevice, ByVal enmSendGroupType As Device.Common.CEnumDefine.SendGroupType, ByVal enmTargetModelType As Device.Common.CEnumDefine.TargetModelType, Optional ByVal _IsVLANCall As Boolean = False)

            ' The selection is held as the display number, so DispData and the dialog use it
            ' directly without mapping to GroupAbbrNo.
            mySelectGroupNo = objAddressInfo.DispGroupAbbrNo
            myParameterInfo = objParameterInfo
            myDeviceInfo = objDeviceInfo

            If _IsVLANCall = True Then
                myGroupAbbrCollection = myDeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection.Copy
            Else
                myGroupAbbrCollection = myDeviceInfo.DeviceData.Address.GroupAbbrCollection.Copy
            End If

            CreateListView(enmSendGroupType, enmTargetModelType)

            DispData()
        End Sub

        Private Sub InitListView()
            myGroupAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_Select", "", ""), 80, HorizontalAlignment.Left)
            myGroupAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_GroupNo", "", ""), 120, HorizontalAlignment.Left)
            myGroupAbbrList.Columns.Add(Library.CResource.GetResource("ListColumn_GroupName", "", ""), -2, HorizontalAlignment.Left)
        End Sub

        Private Sub CreateListView(ByVal enmSendGroupType As Device.Common.CEnumDefine.SendGroupType, ByVal enmTargetModelType As Device.Common.CEnumDefine.TargetModelType)
            'Create New ListView Item
            Dim intSelectedIndex As Integer = 0
            myGroupAbbrList.BeginUpdate()
            myGroupAbbrList.Items.Clear()
            myGroupAbbrList.ListViewItemSorter = Nothing

            For Each value As Device.Address.CGroupAbbr In myGroupAbbrCollection
                If IsView(value, enmSendGroupType, enmTargetModelType) Then
                    Dim objItem As ListViewItem
                    objItem = myGroupAbbrList.Items.Add(String.Empty)
                    objItem.SubItems.Add(value.DispGroupAbbrNo)
                    objItem.SubItems.Add(value.Name)
                    objItem.SubItems.Add(myParameterInfo.GetSendGroupName(value.SendGroup))
                    ' The row shows the display number while Tag carries the stored GroupAbbrNo.
                    objItem.Tag = value.GroupAbbrNo
                    intSelectedIndex = intSelectedIndex + 1
                End If
            Next

            myGroupAbbrList.EndUpdate()
        End Sub

        Private Function IsView(ByVal objGroupAbbr As Device.Address.CGroupAbbr, ByVal enmSendGroupType As Device.Common.CEnumDefine.SendGroupType, ByVal enmTargetModelType As Device.Common.CEnumDefine.TargetModelType) As Boolean
            ' Every registered group is listed, whatever send group or model type is passed in.
            If objGroupAbbr.IsEntry Then
                Return True
            End If

            Return False
        End Function

        Private Sub DispData()
            'Clear
            lblGroupNo.Text = String.Empty
            lblGroupName.Text = String.Empty

            'Disp
            For Each value As Device.Address.CGroupAbbr In myGroupAbbrCollection
                ' The first group whose display number matches wins; if none matches, both labels
                ' stay empty.
                If value.DispGroupAbbrNo = mySelectGroupNo Then
                    lblGroupNo.Text = value.DispGroupAbbrNo
                    lblGroupName.Text = value.Name
                    Exit For
                End If
            Next

            btnBrowse_AcsD.Focus()
        End Sub

        Private Sub btnBrowse_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowse_AcsD.Click
            Dim frmList As New FSelectList(Me.ParentForm, myParameterInfo, myDeviceInfo, myGroupAbbrList, "TreeItem_GroupSetting", FSelectList.DataType.SelectGroup)
            frmList.SelectedID = mySelectGroupNo
            If frmList.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The returned ID is stored as is; if no group has that number, DispData leaves
                ' both labels blank.
                mySelectGroupNo = frmList.SelectedID
                DispData()
            End If
            ' The dialog is disposed after OK or Cancel, and Cancel leaves the number and labels
            ' unchanged.
            frmList.Dispose()
        End Sub
    End Class
End Namespace
