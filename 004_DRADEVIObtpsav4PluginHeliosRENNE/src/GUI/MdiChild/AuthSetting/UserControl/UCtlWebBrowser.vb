' Shows one main check box and two dependent check boxes above a help label, and reports their
' state as booleans or as "True"/"False" text. SetData and the SetSubData methods store the loaded
' values as originals and tick the boxes. While the control is enabled the getters read the live
' boxes, and while it is disabled they return the stored originals. Any box change applies the
' dependency again and raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Whether external-server users may use the web browser, and within it file upload
''' (SubData1) and file download (SubData2), which can be chosen only while the browser is allowed.
''' </summary>
Public Class UCtlWebBrowser
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised with this control as sender whenever a box's Checked value changes, and that includes
    ''' assignments made by SetData and the SetSubData methods.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend WithEvents chkData_Acs As CheckBox
    Friend WithEvents chkSubData1_Acs As CheckBox
    Friend WithEvents chkSubData2_Acs As CheckBox
    Friend lblDetail As Label

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' These are returned in place of the boxes while the control is disabled. They stay False if
    ''' their setter was never called.
    ''' </summary>
    Private myOriginalCheck As Boolean
    Private myOriginalSub1 As Boolean
    Private myOriginalSub2 As Boolean

    Public Sub New()
        MyBase.New()
        Me.chkData_Acs = New CheckBox With {.Name = "chkData_Acs"}
        Me.chkSubData1_Acs = New CheckBox With {.Name = "chkSubData1_Acs", .Text = CResource.GetResource("ServerFunctionLimit_FileUpload")}
        Me.chkSubData2_Acs = New CheckBox With {.Name = "chkSubData2_Acs", .Text = CResource.GetResource("ServerFunctionLimit_FileDownload")}
        Me.lblDetail = New Label With {.Name = "lblDetail"}
        Me.SuspendLayout()
        Me.chkData_Acs.SetBounds(0, 0, 404, 24)
        Me.chkSubData1_Acs.SetBounds(20, 26, 384, 24)
        Me.chkSubData2_Acs.SetBounds(20, 52, 384, 24)
        Me.lblDetail.SetBounds(0, 80, 404, 20)
        Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.chkSubData1_Acs, Me.chkSubData2_Acs, Me.lblDetail})
        Me.Size = New Drawing.Size(404, 104)
        Me.ResumeLayout(False)
    End Sub

    Public Property TitleText() As String
        Get
            Return Me.chkData_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.chkData_Acs.Text = Value
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        CCheckBox.InitControl(Me.chkSubData1_Acs, objToolTip)
        CCheckBox.InitControl(Me.chkSubData2_Acs, objToolTip)
    End Sub

    Public Sub SetData(ByVal blnChecked As Boolean, ByVal blnEnabled As Boolean)
        ' SetEnabled is called directly because assigning an unchanged Checked value raises no
        ' event. Without this call the sub boxes could keep an enabled state that no longer
        ' matches the main box.
        Me.Enabled = blnEnabled
        myOriginalCheck = blnChecked
        Me.chkData_Acs.Checked = blnChecked
        SetEnabled()
    End Sub

    ''' <summary>
    ''' This leaves the box's Enabled alone. Only SetEnabled, driven by the main box, controls it.
    ''' </summary>
    Public Sub SetSubData1(ByVal blnChecked As Boolean)
        myOriginalSub1 = blnChecked
        Me.chkSubData1_Acs.Checked = blnChecked
    End Sub

    Public Sub SetSubData2(ByVal blnChecked As Boolean)
        myOriginalSub2 = blnChecked
        Me.chkSubData2_Acs.Checked = blnChecked
    End Sub

    Public Sub GetData(ByRef blnChecked As Boolean)
        blnChecked = If(Me.Enabled, Me.chkData_Acs.Checked, myOriginalCheck)
    End Sub

    Public Sub GetSubData1(ByRef blnChecked As Boolean)
        ' Only Me.Enabled is tested here. A sub box greyed out by a clear main box still reports
        ' its own Checked value.
        blnChecked = If(Me.Enabled, Me.chkSubData1_Acs.Checked, myOriginalSub1)
    End Sub

    Public Sub GetSubData2(ByRef blnChecked As Boolean)
        blnChecked = If(Me.Enabled, Me.chkSubData2_Acs.Checked, myOriginalSub2)
    End Sub

    Public Function GetValue() As String
        Dim blnValue As Boolean
        GetData(blnValue)
        Return Convert.ToString(blnValue)
    End Function

    Public Function GetFileUploadValue() As String
        Dim blnValue As Boolean
        GetSubData1(blnValue)
        Return Convert.ToString(blnValue)
    End Function

    Public Function GetFileDownloadValue() As String
        Dim blnValue As Boolean
        GetSubData2(blnValue)
        Return Convert.ToString(blnValue)
    End Function

    ''' <summary>
    ''' Display text: strDisapproval when the browser is not allowed; otherwise strWebBrowser
    ''' followed by the upload and download permissions (strPermission / strDisapproval).
    ''' </summary>
    Public Function GetText(ByVal strWebBrowser As String, ByVal strPermission As String, ByVal strDisapproval As String) As String
        ' Ticked sub boxes are ignored while the main box is clear.
        If Not Me.chkData_Acs.Checked Then Return strDisapproval
        Return String.Format("{0} ({1}: {2}, {3}: {4})", strWebBrowser, _
                             Me.chkSubData1_Acs.Text, If(Me.chkSubData1_Acs.Checked, strPermission, strDisapproval), _
                             Me.chkSubData2_Acs.Text, If(Me.chkSubData2_Acs.Checked, strPermission, strDisapproval))
    End Function

    Private Sub SetEnabled()
        ' Clearing the main box disables both sub boxes but keeps their Checked values.
        Me.chkSubData1_Acs.Enabled = Me.chkData_Acs.Checked
        Me.chkSubData2_Acs.Enabled = Me.chkData_Acs.Checked
    End Sub

    Private Sub Data_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged, chkSubData1_Acs.CheckedChanged, chkSubData2_Acs.CheckedChanged
        SetEnabled()
        ' SetEnabled runs first, so DataChanged handlers already see the sub boxes enabled or
        ' disabled to match the main box.
        RaiseEvent DataChanged(Me, e)
    End Sub

End Class
End Namespace
