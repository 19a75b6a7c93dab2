Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' The application group of the application chosen in MfpAppSetting's list: the application's
    ''' ID and name, and the group combo (cmbAppGroup). Its value is the chosen group's index, as
    ''' CAppSetting reads the loaded one. While cmbReview is True (the group items being replaced)
    ''' a change of the combo is not reported.
    ''' </summary>
    Public Class UCtlAdminAppSetting
        Inherits System.Windows.Forms.UserControl

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend lblAppId As Label
        Friend lblAppName As Label
        Friend lblTitleName_Acs As Label
        Friend WithEvents cmbAppGroup As ComboBox
        Friend lblDetail As Label

        ''' <summary>True while the group items are replaced; changes are then not reported.</summary>
        Public cmbReview As Boolean = False

        Private myParameterInfo As CParameterInfo
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        Private myAppId As String = ""
        Private myGroupIndexInit As String = ""

        ''' <summary>As made by MfpAppSetting's designer: the parameter info gives the no-setting text until InitControl.</summary>
        Public Sub New(ByVal objDevice As DataObjectV719.CDevice, ByVal objParameterInfo As CParameterInfo)
            Me.New()
            myParameterInfo = objParameterInfo
        End Sub

        Public Sub New()
            MyBase.New()
            Me.lblAppId = New Label()
            Me.lblAppName = New Label()
            Me.lblTitleName_Acs = New Label()
            Me.cmbAppGroup = New ComboBox()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.lblAppId.Name = "lblAppId"
            Me.lblAppId.SetBounds(0, 0, 400, 20)
            Me.lblAppName.Name = "lblAppName"
            Me.lblAppName.SetBounds(0, 24, 400, 20)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.SetBounds(0, 52, 180, 20)
            Me.cmbAppGroup.Name = "cmbAppGroup"
            Me.cmbAppGroup.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cmbAppGroup.SetBounds(184, 48, 216, 22)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.SetBounds(0, 78, 400, 28)
            Me.Controls.AddRange(New Control() {Me.lblAppId, Me.lblAppName, Me.lblTitleName_Acs, Me.cmbAppGroup, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 110)
            Me.ResumeLayout(False)
        End Sub

        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        ''' <summary>The application shown, and the group it belongs to.</summary>
        Public Sub SetData(ByVal _AppGroupIndex As String, ByVal _AppId As String, ByVal _AppName As String)
            myAppId = If(_AppId, "")
            myGroupIndexInit = If(_AppGroupIndex, "")
            Me.lblAppId.Text = myAppId
            Me.lblAppName.Text = If(_AppName, "")
            Me.cmbAppGroup.SelectedValue = myGroupIndexInit
        End Sub

        ''' <summary>
        ''' The chosen group into the application's entry of objAppList (the entry whose AppId is
        ''' _AppId), and its name into _GroupName.
        ''' </summary>
        Public Sub GetData(ByRef _AppId As String, ByRef _GroupName As String, ByVal objAppList As IEnumerable)
            Dim strGroupIndex As String = GetValue()
            For Each objApp As Object In objAppList
                If Convert.ToString(objApp.AppId) = _AppId Then
                    objApp.AppGroupIndex = strGroupIndex
                End If
            Next
            _GroupName = GetGroupName(strGroupIndex, _GroupName)
        End Sub

        ''' <summary>The name of group strGroupIndex among the combo's items; strDefault when none has it.</summary>
        Public Function GetGroupName(ByVal strGroupIndex As String, ByVal strDefault As String) As String
            For Each objItem As Object In Me.cmbAppGroup.Items
                If Convert.ToString(objItem.ValueMember) = strGroupIndex Then
                    Return Convert.ToString(objItem.DisplayMember)
                End If
            Next
            Return strDefault
        End Function

        Public Function GetValue() As String
            If Me.Enabled AndAlso Me.cmbAppGroup.SelectedValue IsNot Nothing Then
                Return Convert.ToString(Me.cmbAppGroup.SelectedValue)
            End If
            Return myGroupIndexInit
        End Function

        Public Function GetText() As String
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return GetGroupName(GetValue(), "")
            End If
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        Private Sub cmbAppGroup_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAppGroup.SelectedValueChanged
            If Not cmbReview Then RaiseEvent DataChanged(Me, e)
        End Sub

        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal aryComboList As ArrayList, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            cmbReview = True
            CFormUtility.SetComboBoxItem(Me.cmbAppGroup, aryComboList)
            cmbReview = False
            CComboBox.InitControl(objDefineItem, Me.cmbAppGroup, Me.lblTitleName_Acs, objToolTip)
        End Sub

    End Class

End Namespace
