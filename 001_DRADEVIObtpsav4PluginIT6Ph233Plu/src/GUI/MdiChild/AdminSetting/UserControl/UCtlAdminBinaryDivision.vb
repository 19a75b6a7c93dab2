' Pairs a checkbox with a single text value and moves both between the screen and the caller's
' Boolean and String. InitControl must run first: it stores the display messages, item name, unit
' and the two behaviour switches, and sets up the text input with Min and Max divided by 100.
' SetData records a snapshot and fills the controls. While the control is enabled, GetData and
' GetValue read the live controls; otherwise they return that snapshot. When DoControlEnable is
' on, the checkbox drives the enabled state of the label and text box, and an unchecked value is
' serialised without its text; every checkbox or text change is passed on as DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common.CConst

Namespace GUI.MdiChild.AdminSetting.UserControl
    Public Class UCtlAdminBinaryDivision
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised with this control as sender for every checkbox or text change, including checkbox
        ''' changes caused by SetData.
        ''' </summary>
        Public Event DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

#Region " Windows フォーム デザイナで生成されたコード "

        Public Sub New()
            MyBase.New()

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

        End Sub

#End Region

        '==========================================================================================
        ' Property:CheckText
        ' Note:CheckBoxで表示するテキストのプロパティ
        '==========================================================================================
        Public Property CheckText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        '==========================================================================================
        ' Property:LabelText
        ' Note:Label1で表示するテキストのプロパティ
        '==========================================================================================
        Public Property LabelText() As String
            Get
                Return Me.lblTitleName_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblTitleName_Acs.Text = Value
            End Set
        End Property

        '==========================================================================================
        ' Property:HelpText
        ' Note:HelpDetail
        '==========================================================================================
        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        '==========================================================================================
        ' Property:PasswordChar
        ' Note:テキストボックスに表示する文字を置き換える文字のプロパティ
        '==========================================================================================
        Public Property PasswordChar() As Char
            Get
                ' GetText treats a PasswordChar of '*' as a hidden value and shows the Function_On
                ' resource text instead of the value.
                Return Me.txtItem.PasswordChar
            End Get
            Set(ByVal Value As Char)
                Me.txtItem.PasswordChar = Value
            End Set
        End Property

        '==========================================================================================
        ' Name:SetData
        ' Note:旧GUI側の設定データをセットする処理
        ' Param:IN  _Checked
        '       IN  _Value
        '==========================================================================================
        Public Sub SetData(ByVal _Checked As Boolean, _
                           ByVal _Value As String)
            ' The checkbox is set before the snapshot, so its CheckedChanged handler can fire
            ' here. SetControlEnabled is still called at the end so that the enabled state also
            ' matches when Checked did not change and no event fired.
            chkData_Acs.Checked = _Checked
            txtItem.Text = _Value
            myInitCheck = _Checked
            myInitValue = _Value
            Call SetControlEnabled(_Checked)
        End Sub

        '==========================================================================================
        ' Name:GetData
        ' Note:旧GUI側に設定データを戻す処理
        ' Param:OUT _Checked
        '       OUT _Value
        '==========================================================================================
        Public Sub GetData(ByRef _Checked As Boolean, _
                           ByRef _Value As String)
            ' Returns the live controls while enabled, otherwise the SetData snapshot (False and
            ' Nothing if SetData never ran).
            If Me.Enabled Then
                _Checked = chkData_Acs.Checked
                _Value = txtItem.Text
            Else
                _Checked = myInitCheck
                _Value = myInitValue
            End If
        End Sub

        '==========================================================================================
        ' Name:GetText
        ' Note:TreeにDispするテキストを作成するメソッド
        ' Return:ValueList
        '==========================================================================================
        Public Function GetText() As String
            If Me.Enabled Or GetDoDispValueOnSpread(myDispSpread) Then
                Dim strDispValue As String
                If txtItem.Enabled Then
                    ' A masked field never shows its value or the checked message, only the
                    ' Function_On resource text.
                    If (txtItem.PasswordChar = "*"c) Then
                        Return Library.CResource.GetResource("Function_On", "", "")
                    End If
                    If chkData_Acs.Checked Then
                        strDispValue = myCheckedMessage
                    Else
                        strDispValue = myUnCheckedMessage
                    End If
                    ' The value part is added only for non-empty text. With checked message "On",
                    ' item name "Size", text "5" and unit text U, the result is "On, Size=5U";
                    ' with an empty item name it is "On, 5U"; with empty text it is just "On".
                    If txtItem.Text <> "" Then
                        strDispValue &= ", "
                        If myItemName <> "" Then
                            strDispValue &= myItemName & "="
                        End If
                        strDispValue &= txtItem.Text & myUnitName
                    End If
                    Return strDispValue
                Else
                    ' When the text box itself is disabled, the unchecked message is shown
                    ' whatever the checkbox says.
                    Return myUnCheckedMessage
                End If
            Else
                ' Relies on myParameterInfo having been stored by InitControl.
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        '==========================================================================================
        ' Name:CreateValueList
        ' Note:欠損のない設定データを生成する処理
        ' Param:IN  _Checked
        '       IN  _Value
        '==========================================================================================
        Public Function CreateValueList(ByVal _Checked As Boolean, _
                                        ByVal _Value As String) As String
            ' With DoControlEnable on, an unchecked value drops the text: False with "50" gives
            ' "False", while True with "50" gives "True,50". With it off, the text is always kept,
            ' so False with "50" gives "False,50".
            If GetDoControlEnable(myDoEnableControl) Then
                If _Checked Then
                    Return Convert.ToString(_Checked) & "," & _
                           _Value
                Else
                    Return Convert.ToString(_Checked)
                End If
            Else
                Return Convert.ToString(_Checked) & "," & _
                       _Value
            End If
        End Function

        '==========================================================================================
        ' Name:GetValue
        ' Note:現在設定されている元データ文字列を返します
        ' Return:String
        '==========================================================================================
        Public Function GetValue() As String
            ' Makes the same live-versus-snapshot choice as GetData.
            If Me.Enabled Then
                Return CreateValueList(chkData_Acs.Checked, _
                                       txtItem.Text)
            Else
                Return CreateValueList(myInitCheck, _
                                       myInitValue)
            End If
        End Function

        '==========================================================================================
        ' Name:SetControlEnabled
        ' Note:コントロールのEnabled制御を行う処理
        ' Param:IN  blnEnabled
        '==========================================================================================
        Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
            ' With DoControlEnable off nothing is toggled, so the label and text stay as they are
            ' whatever the checkbox says. It reads myDoEnableControl, so InitControl must run
            ' before SetData for the chosen mode to apply.
            If GetDoControlEnable(myDoEnableControl) Then
                Me.lblTitleName_Acs.Enabled = blnEnabled
                Me.txtItem.TextControl.Enabled = blnEnabled
            End If
        End Sub

        '==========================================================================================
        ' Name:chkData_Acs_CheckedChanged
        ' Note:チェック状態変更時の値を見て表示を変更する処理　
        ' Param:IN  sender
        '       IN  e
        '==========================================================================================
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object _
                                               , ByVal e As System.EventArgs) _
                                               Handles chkData_Acs.CheckedChanged
            ' Keeps the label and text box in step with the checkbox before listeners are told of
            ' the change.
            Call SetControlEnabled(chkData_Acs.Checked)

            RaiseEvent DataChanged(Me, e)
        End Sub

        '==========================================================================================
        ' Name:txtData_TextChanged
        ' Note:テキストに変更があった場合にイベント発生
        ' Param:IN  sender
        '       IN  e
        '==========================================================================================
        Private Sub txtData_TextChanged(ByVal sender As System.Object _
                                            , ByVal e As System.EventArgs) _
                                            Handles txtItem.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        '==========================================================================================
        ' Name:InitControl
        ' Note:コントロールの初期化処理
        ' Param:IN  objDefineItem
        '       IN  objParameterInfo
        '==========================================================================================
        Public Sub InitControl(ByVal objDefineItem As bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter.CDefineItem, _
                               ByRef objToolTip As System.Windows.Forms.ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strChecked As String, _
                               ByVal strUnChecked As String, _
                               ByVal strItemName As String, _
                               ByVal enmDoEnableControl As GUI.MdiChild.AdminSetting.Common.CConst.DoControlEnable, _
                               Optional ByVal enmDispSpread As GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread = GUI.MdiChild.AdminSetting.Common.CConst.DoDispValueOnSpread.Yes)
            Dim lblSupplement As Label = Nothing
            'NOW以外が設定された場合にDefineItem.maxとかを％で判定しているため、強引に除数をかける
            Dim objDefineItem_Parameter As Define.Objects.Defines.Parameter.CDefineItem = objDefineItem.Copy()
            ' Convert.ToInt32 needs Max and Min to hold whole-number text, and the / operator
            ' divides as Double, so the bounds can become fractional text in the current culture.
            ' For example, a Max of "12800" becomes "128" and a Min of "150" becomes "1.5".
            objDefineItem_Parameter.Max = Convert.ToString(Convert.ToInt32(objDefineItem_Parameter.Max) / 100)
            objDefineItem_Parameter.Min = Convert.ToString(Convert.ToInt32(objDefineItem_Parameter.Min) / 100)

            myParameterInfo = objParameterInfo
            myCheckedMessage = strChecked
            myUnCheckedMessage = strUnChecked
            myItemName = strItemName
            ' The unit comes from the BinaryDivision_Unit resource, and GetText appends it after
            ' the value.
            myUnitName = bt.psa.v4.Plugin.IT6Ph233Plugin.Library.CResource.GetResource("BinaryDivision_Unit", "", "")
            myDoEnableControl = enmDoEnableControl
            myDispSpread = enmDispSpread

            Call Plugin.IT6Ph233Plugin.GUI.UserComponent.CCheckBox.InitControl(chkData_Acs, objToolTip)
            ' The text input is set up from the scaled copy, and because lblSupplement is Nothing
            ' it gets no supplement label.
            Call txtItem.InitControl(objDefineItem_Parameter, GUI.UserComponent.PsaInputText.ControlType.AdminBinaryDivision, lblTitleName_Acs, lblSupplement, objToolTip)
        End Sub

#Region " Privateと項目項目へのアクセス "

        Private myParameterInfo As CParameterInfo
        Private myCheckedMessage As String
        Private myUnCheckedMessage As String
        Private myItemName As String
        Private myUnitName As String
        Private myDoEnableControl As Common.CConst.DoControlEnable
        Private myDispSpread As Common.CConst.DoDispValueOnSpread
        ''' <summary>
        ''' Snapshot from SetData, returned by GetData and GetValue while the control is disabled.
        ''' </summary>
        Private myInitCheck As Boolean
        Private myInitValue As String

#End Region

    End Class
End Namespace
