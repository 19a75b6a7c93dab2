' Edits one numeric setting that is either a number picked from a combo box or an automatic mode,
' shown as a check box and stored as 255. InitControl must run first: it fills the combo with the
' allowed range, stores the display texts and parameter info, sets the range label, and only then
' attaches the combo's change handler. SetData loads a string value, ticks the box for 255 or for
' any non-numeric value, and keeps the raw string as a backup. GetData and GetValue turn the state
' back into a string, and GetText gives the display text. Ticking the box greys out the combo and
' its labels, and check or selection changes raise DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminNprinterNo

#Region "定数"
    ' 自動
    Private Const AutoValue As Integer = 255
#End Region

#Region "Enum定義"
#End Region

#Region "イベント"

    ''' <summary>
    ''' Raised on every check box change, and on combo selection changes once InitControl has
    ''' attached the handler, including changes caused by SetData.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "プロパティ"

    Public Property CheckText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkData_Acs.Text = Value
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return lblTitleName_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblTitleName_Acs.Text = Value
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "変数定義"
    ' ここへ定数、Enum、変数 を定義してください。
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Text that GetText returns while the check box is ticked; set by InitControl.
    ''' </summary>
    Private myUnChecked As String
    ' 表示値補完区分
    Private myDispSpread As DoDispValueOnSpread

    '/* ***************************************************
    '   NAME : myInitVal
    '   PROCESS : ReadOnly の場合に表示する本体のバックアップ値
    '   CREATE : 2009.09.01
    ' *************************************************** */
    Private myInitVal As String = ""
#End Region

#Region "Public関数"

    '/* ***************************************************
    '   NAME : SetData
    '   PROCESS : 値を設定する。
    '   ARGUMENT : _Value As String 値
    '   RETURN : なし
    ' *************************************************** */
    Public Sub SetData(ByVal _Value As String)
        ' Example: "255" ticks the box and "3" clears it. A value that does not parse as a number,
        ' such as "abc", also ticks it, so unreadable input falls back to automatic.
        If IsNumeric(_Value) Then
            If Convert.ToInt32(_Value) = AutoValue Then
                chkData_Acs.Checked = True
            Else
                chkData_Acs.Checked = False
            End If
        Else
            chkData_Acs.Checked = True
        End If

        ' InitControl must already have filled the items for this to select an entry. The raw
        ' string is kept unchanged as the backup that GetValue returns while disabled, so "abc"
        ' comes back as-is from there but as "255" from GetData.
        cmbData.SelectedValue = _Value
        myInitVal = _Value

        ' Applied explicitly because the CheckedChanged handler runs only when the tick actually
        ' changes.
        Call SetControlEnabled(chkData_Acs.Checked)
    End Sub

    '/* ***************************************************
    '   NAME : GetData
    '   PROCESS : 値を取得する。
    '   ARGUMENT : _Value As String 値
    '   RETURN : なし
    ' *************************************************** */
    Public Sub GetData(ByRef _Value As String)
        ' Unlike GetValue, this does not look at Me.Enabled and always reads the current controls.
        If chkData_Acs.Checked Then
            _Value = Convert.ToString(AutoValue)
        Else
            ' Convert.ToString turns a missing selection (Nothing) into an empty string.
            _Value = Convert.ToString(cmbData.SelectedValue)
        End If
    End Sub

    '/* ***************************************************
    '   NAME : GetText
    '   PROCESS : 
    '   CREATE : 2009.07.27
    '   MODIFY : 2009.09.08 表示値補完区分
    '   COMMENT :
    '   ARGUMENT :
    '   RETURN :
    ' *************************************************** */
    Public Function GetText() As String
        ' Or evaluates both operands. The live text is used when the control is enabled or the
        ' display setting asks for it; otherwise the parameter's no-setting message is returned.
        If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
            If chkData_Acs.Checked Then
                Return myUnChecked
            Else
                Return cmbData.Text
            End If
        Else
            Return myParameterInfo.GetNoSettingMessage()
        End If
    End Function

    '/* ***************************************************
    '   NAME : GetValue
    '   PROCESS : 
    '   CREATE : 2009.09.08 
    '   MODIFY : 
    '   COMMENT :
    '   ARGUMENT :
    '   RETURN : String
    '       
    ' *************************************************** */
    Public Function GetValue() As String
        ' While disabled, the backup from SetData is returned verbatim instead of the controls'
        ' state.
        If Me.Enabled Then
            If chkData_Acs.Checked Then
                Return Convert.ToString(AutoValue)
            Else
                Return Convert.ToString(cmbData.SelectedValue)
            End If
        Else
            ' ReadOnly の場合は本体のバックアップ値を返す
            Return myInitVal
        End If
    End Function

#End Region

#Region "Private関数"

    ' 有効無効の設定
    Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
        ' Inverted: a ticked (automatic) box disables the title, the combo and the range label,
        ' because no number is used then.
        lblTitleName_Acs.Enabled = Not blnEnabled
        cmbData.Enabled = Not blnEnabled
        lblSupplement.Enabled = Not blnEnabled
    End Sub

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' Handles keeps this wired from construction, so ticking the box from SetData also re-derives
    ''' the enabled state and raises DataChanged.
    ''' </summary>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        Call SetControlEnabled(chkData_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' No Handles clause: InitControl attaches this with AddHandler after filling the combo, so
    ''' populating the items does not raise DataChanged.
    ''' </summary>
    Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

#Region " コントロール初期化 "

    '/* ***************************************************
    '   NAME : InitControl
    '   PROCESS :
    '   COMMENT :
    '   ARGUMENT :  objDefineItem           CDefineItem
    '               objTextBoxType          PsaInputText.ControlType
    '               objToolTip              ToolTip
    '               objParameterInfo        CParameterInfo
    '               strUnChecked            String
    '               enmDispSpread           DoDispValueOnSpread
    '   RETURN :
    ' *************************************************** */
    Sub InitControl(ByVal objDefineItem As CDefineItem, _
                    ByVal objTextBoxType As ControlType, _
                    ByRef objToolTip As ToolTip, _
                    ByVal objParameterInfo As CParameterInfo, _
                    ByVal strUnChecked As String, _
                    Optional ByVal enmDispSpread As DoDispValueOnSpread = DoDispValueOnSpread.Yes)

        'ユーザーコントロール上の全てのコントロールに対して以下の３つを設定する
        ' パラメータの設定
        CFormUtility.SetComboBoxItem(cmbData, GetSettingList(objDefineItem))
        myParameterInfo = objParameterInfo
        myUnChecked = strUnChecked
        myDispSpread = enmDispSpread
        CCheckBox.InitControl(chkData_Acs, objToolTip)
        CComboBox.InitControl(objDefineItem, cmbData, lblTitleName_Acs, objToolTip)
        ' The range label uses the same Min and Max as the item list, so both show the same
        ' bounds.
        InitLabel(objDefineItem)
        ' SelectedValueChanged イベントを追加する
        AddHandler cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
    End Sub

    '/* ***************************************************
    '   NAME : GetSettingList
    '   PROCESS :
    '   COMMENT :
    '   ARGUMENT :  objDefineItem   CDefineItem
    '   RETURN : ArrayList
    ' *************************************************** */
    Private Function GetSettingList(ByVal objDefineItem As CDefineItem) As ArrayList
        Dim objList As New ArrayList()
        ' Max is exclusive: Min 1 and Max 5 give items "1" to "4", each with identical value and
        ' display text. A Max not above Min gives an empty list.
        For value As Integer = Convert.ToInt32(objDefineItem.Min) To Convert.ToInt32(objDefineItem.Max) - 1
            objList.Add(New psa.v2.Library.Combo.CComboBoxListItem(value.ToString(), value.ToString()))
        Next
        Return objList
    End Function

    '/* ***************************************************
    '   NAME : InitLabel
    '   PROCESS : 有効範囲のラベルを設定する
    '   CREATE : 2009.08.04
    '   MODIFY : 
    '   COMMENT :
    '   ARGUMENT : ByVal objDefineItem As CDefineItem
    '   RETURN : Nothing
    '       
    ' *************************************************** */
    Private Sub InitLabel(ByVal objDefineItem As CDefineItem)
        ' Shows Min and Max - 1, matching the first and last combo items. For example, Min 1 and
        ' Max 5 fill the resource pattern with "1" and "4".
        lblSupplement.Text = String.Format(CResource.GetResource("Useful_ValueArea", "", ""), _
                                            GetParameter(Convert.ToInt32(objDefineItem.Min).ToString()), _
                                            GetParameter((Convert.ToInt32(objDefineItem.Max) - 1).ToString()))
    End Sub

    Private Function GetParameter(ByVal strData As String) As String
        ' Substring(1, 0) yields an empty string, so the format is "#0." with no digit
        ' placeholders after the point, and values are shown as whole numbers.
        Dim format As String = "#0." + "0000000".Substring(1, 0)
        ' Input that does not parse gives an empty string.
        If IsNumeric(strData) Then
            Return Convert.ToDecimal(strData).ToString(format)
        End If
        Return ""
    End Function

    '/* ***************************************************
    '	Name		: IsNumeric
    '	Input		: sCheck As String
    '	Output		: True or False
    '	Function	: 数字かどうかを返します。
    '	Date		: 2009.03.19
    ' *************************************************** */
    Private Function IsNumeric(ByVal sCheck As String) As Boolean
        ' Shadows the VB runtime IsNumeric inside this class. Any string that Double.TryParse
        ' accepts under the current culture counts, including decimals.
        Dim dData As Double = 0
        Return Double.TryParse(sCheck, dData)
    End Function

#End Region


End Class
End Namespace
