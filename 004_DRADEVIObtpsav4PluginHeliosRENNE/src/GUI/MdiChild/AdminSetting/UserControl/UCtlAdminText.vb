' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Edits one text or password value. While disabled, it reports the value last given to
    ''' SetData, not the edited text.
    ''' </summary>
    Public Class UCtlAdminText

#Region "イベント"

        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "プロパティ"

        Private myParameterInfo As CParameterInfo
        ''' <summary>
        ''' This is returned by GetData and GetValue while the panel is disabled.
        ''' </summary>
        Private myOriginalValue As String ''無効時用
        Private myDispSpread As Common.CConst.DoDispValueOnSpread

#End Region

#Region "外部で使用するプロパティ"
        Public Property TitleText() As String
            Get
                Return Me.lblTitle_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblTitle_Acs.Text = Value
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

        Public Property PasswordChar() As Char
            Get
                Return Me.txtData.PasswordChar
            End Get
            Set(ByVal Value As Char)
                Me.txtData.PasswordChar = Value
            End Set
        End Property
#End Region

#Region "メソッド"

#End Region

#Region "データセットメソッド"

        Public Sub SetData(ByVal _Value As String)
            Me.txtData.Text = _Value
            Me.myOriginalValue = _Value
        End Sub

#End Region

#Region "データゲットメソッド"

        ''' <summary>
        ''' While disabled, text typed since SetData is dropped and the original value is returned.
        ''' </summary>
        Public Sub GetData(ByRef _Value As String)
            If Me.Enabled Then
                _Value = Me.txtData.Text
            Else
                _Value = Me.myOriginalValue
            End If
        End Sub
#End Region

#Region "GetTextメソッド"

        Public Function GetText() As String
            Dim strResult As String = ""

            'DispSpreadフラグを考慮し無効時も表示
            If Me.Enabled Or Common.CConst.GetDoDispValueOnSpread(Me.myDispSpread) Then

                ' Masking happens only for '*'. Any other PasswordChar shows the text plainly, and
                ' "abc" becomes "***".
                If Me.txtData.PasswordChar = "*"c Then
                    strResult = New String(" "c, Me.txtData.Text.Length).Replace(" ", "*")
                Else
                    strResult = Me.txtData.Text
                End If
            Else
                '規定値で表示できるよう変更()
                strResult = myParameterInfo.GetNoSettingMessage()
            End If

            Return strResult
        End Function

        Public Function GetValue() As String
            If Me.Enabled Then
                Return Me.txtData.Text
            Else
                Return Me.myOriginalValue
            End If
        End Function

#End Region

        Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtData.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>
        ''' 初期化
        ''' </summary>
        ''' <param name="objDefineItem"></param>
        ''' <param name="objTextBoxType"></param>
        ''' <param name="objToolTip"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <remarks></remarks>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal objTextBoxType As UserComponent.PsaInputText.ControlType, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal enmReadOnly As Common.CConst.IsReadOnly, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

            Dim Lables As Label = Nothing

            myParameterInfo = objParameterInfo
            Me.myDispSpread = enmDispSpread
            Me.txtData.txtData.ReadOnly = Common.CConst.GetReadOnly(enmReadOnly)
            txtData.InitControl(objDefineItem, objTextBoxType, lblTitle_Acs, Lables, objToolTip)

            ''[Bug50472]対応
            If Common.CConst.GetReadOnly(enmReadOnly) Then
                objToolTip.SetToolTip(Me.txtData.txtData, "")
            End If

        End Sub
#End Region

    End Class


End Namespace
