' Counterpart of plugin 001's control of the same name, on V719 data.
#Region "Imports List"

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter

#End Region

Namespace GUI.Setting.Address.UserControl
Public Class UCtlIfax

#Region "Constructors & Destructors"

#Region "Public Constructors"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "Private Constructors"

#End Region

#End Region

#Region "Methods"

#Region "Public Methods"

#End Region

#Region "Private Methods"

    Private Sub chkIfaxSetting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Enables or disables the three option groups. Whatever the argument, the 600x600 box is then
    ''' set from the device's maximum resolution, so DeviceInformation must be set before this runs.
    ''' </summary>
    Private Sub controlEnabled(ByVal isEnable As Boolean)

        If isEnable Then
            grpCompression.Enabled = isEnable
            grpPaper.Enabled = isEnable
            grpResolution.Enabled = isEnable

            ' With the groups enabled, MH, A4, 200x200 and 200x100 stay locked. They keep the
            ' Checked state loaded by ObjectToGUI, and GUIToObject writes that state back
            ' unchanged.
            chkCompressionMH.Enabled = Not isEnable
            chkPaperA4.Enabled = Not isEnable
            chkResolution_200_200.Enabled = Not isEnable
            chkResolution_200_100.Enabled = Not isEnable

        Else
            ' Only the groups are disabled here. The child boxes keep their own Enabled flags, so
            ' locked boxes stay locked when the groups are enabled again.
            grpCompression.Enabled = isEnable
            grpPaper.Enabled = isEnable
            grpResolution.Enabled = isEnable
        End If

        ' When the device maximum is "SuperFine", the 600x600 box is locked at its loaded value.
        ' Any other value, including one in a different case, unlocks it.
        If Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Ifax.MaxResolutionSetting = "SuperFine" Then
            chkResolution_600_600.Enabled = False
        Else
            chkResolution_600_600.Enabled = True
        End If

    End Sub

#End Region

#End Region

#Region "Properties"

#Region "Public Properties"

    Private myDeviceInfo As CDevice
    Public Property DeviceInformation() As CDevice
        Get
            Return Me.myDeviceInfo
        End Get
        Set(ByVal value As CDevice)
            Me.myDeviceInfo = value
        End Set
    End Property

#End Region

#Region "Private Properties"

#End Region

#End Region

#Region "Event"

#Region "Public Event"

#End Region

#Region "Private Event"

#End Region

#End Region

#Region "Functions"

#Region "Public Functions"

    ''' <summary>
    ''' Loads the address and capability flags into the controls, then always enables the groups.
    ''' </summary>
    Public Sub ObjectToGUI(ByVal objIfaxMode As CIfaxMode, ByVal objCapability As CCapability)

        txtAddress.Text = objIfaxMode.ToInfo

        chkCompressionMMR.Checked = objCapability.Compression.IsMmr
        chkCompressionMR.Checked = objCapability.Compression.IsMr
        chkCompressionMH.Checked = objCapability.Compression.IsMh
        chkCompressionMono.Checked = objCapability.Compression.IsJpegGray
        chkCompressionColor.Checked = objCapability.Compression.IsJpegColor

        ' Paper widths map Width3 to A3, Width2 to B4 and Width1 to A4. GUIToObject must keep the
        ' same mapping.
        chkPaperA3.Checked = objCapability.PaperCapability.IsFaxOriginalWidth3
        chkPaperB4.Checked = objCapability.PaperCapability.IsFaxOriginalWidth2
        chkPaperA4.Checked = objCapability.PaperCapability.IsFaxOriginalWidth1

        chkResolution_600_600.Checked = objCapability.ResolutionCapability.IsResol600_600
        chkResolution_400_400.Checked = objCapability.ResolutionCapability.IsResol400_400
        chkResolution_200_200.Checked = objCapability.ResolutionCapability.IsResol200_200
        chkResolution_200_100.Checked = objCapability.ResolutionCapability.IsResol200_100

        controlEnabled(True)

    End Sub

    ''' <summary>
    ''' Writes every box back, including locked ones, into the members of the passed objects.
    ''' </summary>
    Public Sub GUIToObject(ByRef objIfaxMode As CIfaxMode, ByRef objCapability As CCapability)

        objIfaxMode.ToInfo = txtAddress.Text

        ' Saving from this panel always marks the entry as having an Ifax capability.
        objCapability.IsIfaxCapability = True

        objCapability.Compression.IsMmr = chkCompressionMMR.Checked
        objCapability.Compression.IsMr = chkCompressionMR.Checked
        objCapability.Compression.IsMh = chkCompressionMH.Checked
        objCapability.Compression.IsJpegGray = chkCompressionMono.Checked
        objCapability.Compression.IsJpegColor = chkCompressionColor.Checked

        objCapability.PaperCapability.IsFaxOriginalWidth3 = chkPaperA3.Checked
        objCapability.PaperCapability.IsFaxOriginalWidth2 = chkPaperB4.Checked
        objCapability.PaperCapability.IsFaxOriginalWidth1 = chkPaperA4.Checked

        objCapability.ResolutionCapability.IsResol600_600 = chkResolution_600_600.Checked
        objCapability.ResolutionCapability.IsResol400_400 = chkResolution_400_400.Checked
        objCapability.ResolutionCapability.IsResol200_200 = chkResolution_200_200.Checked
        objCapability.ResolutionCapability.IsResol200_100 = chkResolution_200_100.Checked

    End Sub

#End Region

#Region "Private Functions"

#End Region

#End Region

#Region "Public Functions"

    ''' <summary>
    ''' Call this with the same ToolTip for the address field and for every check box.
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr.CIfaxMode, _
                       ByRef objLabelNecessary As System.Windows.Forms.Label, _
                       ByRef objToolTip As System.Windows.Forms.ToolTip)

        txtAddress.InitControl(objDefine.ToInfo, Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, lblIfaxAddress_Acs, objLabelNecessary, objToolTip)

        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkCompressionMMR, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkCompressionMR, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkCompressionMH, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkCompressionMono, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkCompressionColor, objToolTip)

        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkPaperA3, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkPaperB4, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkPaperA4, objToolTip)

        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkResolution_600_600, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkResolution_400_400, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkResolution_200_200, objToolTip)
        Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkResolution_200_100, objToolTip)

    End Sub

#End Region

End Class
End Namespace
