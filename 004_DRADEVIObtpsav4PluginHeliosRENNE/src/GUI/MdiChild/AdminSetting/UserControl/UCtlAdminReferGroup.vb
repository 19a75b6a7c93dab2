' Edits one reference group, pairing a free-text name with a level chosen from a bound list, and
' exchanges it with the caller through CReferLicenceGroup objects. InitControl binds the level
' list and sets the name box's limits; SetData then copies a group in and remembers its name and
' level. GetData writes either the edited or the remembered pair back into a group the caller
' supplies. GetValue reuses GetData on a fresh group to build the comparison string. An edit to
' the name or a change of level selection raises DataChanged.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' One reference group: its name (lblName_Acs, txtData) and the reference level it may see
    ''' (lblLevel_Acs, cmbLevel), with the help text (lblDetail). The pair is compared as
    ''' "&lt;name&gt;,&lt;level&gt;" (CreateValueList / GetValue); a disabled control reports the group
    ''' given to SetData.
    ''' </summary>
    Public Class UCtlAdminReferGroup
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend lblName_Acs As Label
        Friend WithEvents txtData As PsaInputText
        Friend lblLevel_Acs As Label
        Friend WithEvents cmbLevel As ComboBox
        Friend lblDetail As Label

        Private myParameterInfo As CParameterInfo
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        ''' <summary>
        ''' The name and level as loaded by SetData; a disabled control reports these instead of its
        ''' own boxes.
        ''' </summary>
        Private myOriginalName As String = ""
        Private myOriginalLevel As String = ""

        ''' <summary>
        ''' Places the name row on top, the level row 26 pixels below, and the help text under both,
        ''' all 204 pixels wide.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.lblName_Acs = New Label()
            Me.txtData = New PsaInputText()
            Me.lblLevel_Acs = New Label()
            Me.cmbLevel = New ComboBox()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.lblName_Acs.Name = "lblName_Acs"
            Me.lblName_Acs.Location = New Drawing.Point(0, 3)
            Me.lblName_Acs.Size = New Drawing.Size(60, 20)
            Me.txtData.Name = "txtData"
            Me.txtData.Location = New Drawing.Point(64, 0)
            Me.txtData.Size = New Drawing.Size(140, 20)
            Me.lblLevel_Acs.Name = "lblLevel_Acs"
            Me.lblLevel_Acs.Location = New Drawing.Point(0, 29)
            Me.lblLevel_Acs.Size = New Drawing.Size(60, 20)
            Me.cmbLevel.Name = "cmbLevel"
            Me.cmbLevel.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbLevel.Location = New Drawing.Point(64, 26)
            Me.cmbLevel.Size = New Drawing.Size(140, 20)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.Location = New Drawing.Point(0, 52)
            Me.lblDetail.Size = New Drawing.Size(204, 40)
            Me.Controls.Add(Me.lblName_Acs)
            Me.Controls.Add(Me.txtData)
            Me.Controls.Add(Me.lblLevel_Acs)
            Me.Controls.Add(Me.cmbLevel)
            Me.Controls.Add(Me.lblDetail)
            Me.Size = New Drawing.Size(204, 96)
            Me.ResumeLayout(False)
        End Sub

#Region "外部で使用するプロパティ"
        Public Property TitleText() As String
            Get
                Return Me.lblName_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblName_Acs.Text = Value
            End Set
        End Property

        Public Property LevelText() As String
            Get
                Return Me.lblLevel_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblLevel_Acs.Text = Value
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
#End Region

#Region "データセット・ゲット"
        Public Sub SetData(ByVal objGroup As CReferLicenceGroup)
            ' objGroup must not be Nothing, because its properties are read directly.
            myOriginalName = objGroup.ReferGroupName
            myOriginalLevel = objGroup.ReferPossibleLevel
            Me.txtData.Text = myOriginalName
            ' Selecting the level by its value needs the list bound by InitControl first.
            Me.cmbLevel.SelectedValue = myOriginalLevel
        End Sub

        ''' <summary>
        ''' Writes the name and level into the group; a disabled control writes those given to SetData.
        ''' </summary>
        Public Sub GetData(ByVal objGroup As CReferLicenceGroup)
            If Me.Enabled Then
                objGroup.ReferGroupName = Me.txtData.Text
                ' A level with no selection becomes an empty string, because Convert.ToString
                ' turns Nothing into "".
                objGroup.ReferPossibleLevel = Convert.ToString(Me.cmbLevel.SelectedValue)
            Else
                objGroup.ReferGroupName = myOriginalName
                objGroup.ReferPossibleLevel = myOriginalLevel
            End If
        End Sub

        Public Function CreateValueList(ByVal strGroupName As String, ByVal strLevel As String) As String
            ' Example: name "Sales" and level "2" give "Sales,2". The comma is fixed here, unlike
            ' the DISP_SEPARATER that GetText uses.
            Return strGroupName & "," & strLevel
        End Function

        Public Function GetValue() As String
            ' A throwaway group lets GetValue share GetData's enabled/disabled choice without
            ' touching any caller's object.
            Dim objGroup As New CReferLicenceGroup
            GetData(objGroup)
            Return CreateValueList(objGroup.ReferGroupName, objGroup.ReferPossibleLevel)
        End Function

        ''' <summary>
        ''' As the list shows it: "name, level"; while disabled the no-setting message, unless the
        ''' value is to be shown on the list anyway.
        ''' </summary>
        Public Function GetText() As String
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                ' Uses the combo's display text, so the list shows the level as chosen rather than
                ' its stored value. It reads the controls even when the control is disabled but
                ' shown on the list.
                Return Me.txtData.Text & GUI.Common.CConst.DISP_SEPARATER & Me.cmbLevel.Text
            End If
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtData.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' A new level choice raises DataChanged, including the selection that SetData makes.
        ''' </summary>
        Private Sub cmbLevel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLevel.SelectedIndexChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>
        ''' 初期化: the group name's limits from its define item, the levels to choose from
        ''' (CComboBoxListItem entries) and the tooltips.
        ''' </summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal aryLevelList As ArrayList, _
                               ByVal enmControlType As PsaInputText.ControlType, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal enmReadOnly As Common.CConst.IsReadOnly, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            ' Only the name box takes the read-only setting; the level combo stays selectable.
            Me.txtData.TextReadOnly = Common.CConst.GetReadOnly(enmReadOnly)
            Me.txtData.InitControl(objDefineItem, enmControlType, Me.lblName_Acs, Nothing, objToolTip)
            ' The level entries must expose DisplayMember and ValueMember properties, which name
            ' what the combo shows and what SelectedValue returns. Binding the list here is what
            ' lets SetData select a level later.
            Me.cmbLevel.DataSource = aryLevelList
            Me.cmbLevel.DisplayMember = "DisplayMember"
            Me.cmbLevel.ValueMember = "ValueMember"
            ' The level combo gets no define item, only its label and the tooltips.
            CComboBox.InitControl(Nothing, Me.cmbLevel, Me.lblLevel_Acs, objToolTip)
        End Sub
#End Region

    End Class

End Namespace
