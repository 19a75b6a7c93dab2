' Shows a read-only summary of external authentication server settings in a two-column list, where
' each row pairs a resource-text label with the current value from the device's authentication
' mode data. The Load handler, Refrash and ReviewSubItem all end in InitForm. InitForm clears the
' list, adds four fixed rows and restores the previous selection. GetDisplayValue turns each raw
' setting string into localized On, Off or Enable text.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting
Public Class MfpExtencionServerInfo
    Inherits AbstractMfpView

#Region " Variables "

    Private myMessageBox As CMessageBox

    Private myControl As CControl
    Private myTypeList() As CConst.TypeAdminSetting
    ''' <summary>
    ''' Row index kept by BeginUpdateListView across the clear-and-refill, so the same row stays
    ''' selected after a refresh.
    ''' </summary>
    Private mySelectedIndex As Integer
#End Region

#Region " Form Init "
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Nothing)

        myControl.InitListView(22, True)
    End Sub

    Private Sub InitForm()

        ' Rows are always added in this fixed order, so a remembered row index maps back to the
        ' same setting after each rebuild.
        BeginUpdateListView()
        CreateViewSubItem("ColumnName_InfoTempUseSetting", CConst.TypeAdminSetting.ctlTempUse, myTypeList)
        CreateViewSubItem("ColumnName_UserInfoOverride", CConst.TypeAdminSetting.ctlUserInfoOverRide, myTypeList)
        CreateViewSubItem("ColumnName_CounterSetting", CConst.TypeAdminSetting.ctlCounter, myTypeList)
        CreateViewSubItem("ColumnName_CounterMAXSetting", CConst.TypeAdminSetting.ctlCounterMAX, myTypeList)

        EndUpdateListView()
    End Sub

#End Region

#Region " GUIオブジェクト操作 "

#End Region

#Region " Object操作 "

    Private Sub ObjectToGUI()
        InitForm()
    End Sub

#End Region

    Private Sub MfpSecurityInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ObjectToGUI()
    End Sub
    '//---------------------------------------------------------------------------
    '//機能：共通にて以下の関数を呼ぶので、必ず実装してください
    '//---------------------------------------------------------------------------
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag
        InitForm()
        ' Combines the Individual and Public edit flags by adding their enum values.
        Return CEnumDefine.EEditFlag.Individual + CEnumDefine.EEditFlag.Public
    End Function

#Region "リスト操作"
    Private Sub BeginUpdateListView()
        mySelectedIndex = 0
        ' Index 0 is already the default, so only a selected row past the first is remembered;
        ' with no selection the first row is selected again.
        If Me.lstSetting.SelectedItems.Count > 0 AndAlso Me.lstSetting.SelectedIndices(0) > 0 Then
            mySelectedIndex = Me.lstSetting.SelectedIndices(0)
        End If
        Me.lstSetting.Items.Clear()
    End Sub

    Private Sub EndUpdateListView()
        ' Selects the row at the remembered index in the rebuilt list; with the same four rows, an
        ' index from 0 to 3 lands on the same setting as before.
        Me.lstSetting.Items(mySelectedIndex).Selected = True
    End Sub

    Private Sub CreateViewSubItem(ByVal strNameResource As String, ByVal enmType As CConst.TypeAdminSetting, ByRef intListIndex() As CConst.TypeAdminSetting, Optional ByVal intAutoConfigIndex As Integer = -1, Optional ByVal strAutoConfigName As String = "")
        Dim strColumn As String = CResource.GetResource(strNameResource, "", "")
        ' The resource text is used as a format string only when an auto-config index is given,
        ' with its {0} filled by strAutoConfigName; every call here passes the default -1, so
        ' labels are used as read.
        If intAutoConfigIndex <> -1 Then
            strColumn = String.Format(strColumn, strAutoConfigName)
        End If
        Dim strValue As String = GetDisplayValue(enmType, intAutoConfigIndex)
        Dim objLvi As ListViewItem = Me.lstSetting.Items.Add(strColumn)
        objLvi.SubItems.Add(strValue)
        ' The setting type is stored in the row's Tag so it can be recovered from the row itself.
        objLvi.Tag = enmType
        If intListIndex IsNot Nothing Then
            intListIndex.GetUpperBound(0)
        End If
    End Sub
#End Region

#Region " GUI <-> DATA "
    Private Function GetDisplayValue(ByVal enmType As CConst.TypeAdminSetting, ByVal intAutoConfigIndex As Integer) As String
        Dim ret As String = ""

        ' A value that no branch below matches leaves ret empty, and the value column shows blank.
        Select Case enmType

            Case CConst.TypeAdminSetting.ctlTempUse
                ' Enable and Disable are compared case-sensitively, while None is matched ignoring
                ' case and shown as the literal text None rather than a resource string.
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthCasheFunction = "Enable" Then
                    ret = CResource.GetResource("ExtServer_SettingOn", "", "")
                ElseIf m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthCasheFunction = "Disable" Then
                    ret = CResource.GetResource("ExtServer_SettingOff", "", "")
                ElseIf m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthCasheFunction.ToLower = "None".ToLower Then
                    ret = "None"
                End If
            Case CConst.TypeAdminSetting.ctlUserInfoOverRide
                ' Always shows the Enable text, since no device value is read for this row.
                ret = CResource.GetResource("ExtServer_SettingEnable", "", "")
            Case CConst.TypeAdminSetting.ctlCounter
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CounterManagement = "On" Then
                    ret = CResource.GetResource("ExtServer_SettingOn", "", "")
                ElseIf m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CounterManagement = "Off" Then
                    ret = CResource.GetResource("ExtServer_SettingOff", "", "")
                End If
            Case CConst.TypeAdminSetting.ctlCounterMAX
                If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CounterLimit = "On" Then
                    ret = CResource.GetResource("ExtServer_SettingOn", "", "")
                ElseIf m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CounterLimit = "Off" Then
                    ret = CResource.GetResource("ExtServer_SettingOff", "", "")
                End If
        End Select

        Return ret
    End Function

#End Region

#Region "処理系 頒布物で利用するのはPublic"
#End Region

#Region "更新系 頒布物で利用するのはPublic"
    ''' <summary>
    ''' Rebuilds the list from the current device data by the same path as the Load handler.
    ''' </summary>
    Public Sub Refrash()
        ObjectToGUI()
    End Sub
#End Region
End Class
End Namespace
