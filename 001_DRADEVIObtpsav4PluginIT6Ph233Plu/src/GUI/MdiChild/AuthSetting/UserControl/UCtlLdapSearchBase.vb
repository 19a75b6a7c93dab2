' Lets the user edit an LDAP search base as a text entry plus two scope radio buttons, and formats
' them as a "name={base}, scope-name=scope" string. SetData loads the three values and keeps them
' as originals. GetData returns the live control values while the control is enabled and those
' originals when it is not. GetText builds the status string and shortens the base so the whole
' line stays within 259 characters; GetValue builds the same string without shortening, and both
' format through CreateValueList. InitControl has to run before GetText is called on a disabled
' control, because that path reads the parameter info InitControl stores; every edit raises
' DataChanged.
Namespace GUI.MdiChild.AuthSetting.UserControl
Public Class UCtlLdapSearchBase

#Region "Member"
    ''' <summary>
    ''' Supplies the no-setting message that GetText returns for a disabled control; it stays
    ''' Nothing until InitControl runs.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    '設定されていたrdoSubTreeの値
    Private myOriginalRdoSubTree As Boolean
    '設定されていたrdoOneLevelの値
    Private myOriginalRdoOneLevel As Boolean
    '設定されていた値
    Private myOriginalText As String




    ''' <summary>
    ''' LdapServerのSearchBaseIDの最大入力可能文字数
    ''' </summary>
    Private Const MAXLIMITOFSEARCHBASE As Integer = 259

    ''' <summary>
    ''' SearchBASEのデータを切る場合に付加する文字列
    ''' </summary>
    Private Const SEARCHBASEPADDINCHAR As String = "..."
#End Region


#Region "Events"

    ''' <summary>データが変更された場合に発生する事を指定します。</summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "Properties"

    ''' <summary>タイトル部の文字列を設定または取得します。</summary>
    Public Property TitleText() As String
        Get
            Return Me.lblTitle.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitle.Text = Value
        End Set
    End Property

    ''' <summary> コントロールの説明文を設定または取得します。</summary>
    Public Property RadioText1() As String
        Get
            Return Me.rdoSubTree.Text
        End Get
        Set(ByVal Value As String)
            Me.rdoSubTree.Text = Value
        End Set
    End Property

    Public Property RadioText2() As String
        Get
            Return Me.rdoOneLevel.Text
        End Get
        Set(ByVal Value As String)
            Me.rdoOneLevel.Text = Value
        End Set
    End Property


#End Region

#Region "Method"

    ''' <summary>コントロールにデータをセットします。</summary>
    ''' <param name="_CheckedRdoSubTree">チェック状態</param>
    ''' <param name="_CheckedRdoOneLevel">チェック状態</param>
    ''' <param name="_Value">入力データ</param>
    Public Sub SetData(ByVal _CheckedRdoSubTree As Boolean, ByVal _CheckedRdoOneLevel As Boolean, ByVal _Value As String, ByVal _Enabled As Boolean)
        ' Enabled and the originals are assigned before the controls, so DataChanged handlers
        ' raised by the Checked and Text assignments below already see the new fallback values
        ' when they call GetData on a disabled control.
        Me.Enabled = _Enabled
        myOriginalRdoSubTree = _CheckedRdoSubTree
        myOriginalRdoOneLevel = _CheckedRdoOneLevel
        myOriginalText = _Value
        Me.rdoSubTree.Checked = _CheckedRdoSubTree
        Me.rdoOneLevel.Checked = _CheckedRdoOneLevel
        Me.txtData.Text = _Value
    End Sub

    ''' <summary>コントロールからデータを取得します。</summary>
    ''' <param name="_CheckedRdoSubTree">チェック状態</param>
    ''' <param name="_CheckedRdoOneLevel">チェック状態</param>
    ''' <param name="_Value">入力データ</param>
    Public Sub GetData(ByRef _CheckedRdoSubTree As Boolean, ByRef _CheckedRdoOneLevel As Boolean, ByRef _Value As String)

        ' When disabled, the values captured by the last SetData are returned, and whatever the
        ' child controls hold at that moment is ignored.
        If Me.Enabled Then
            _CheckedRdoSubTree = Me.rdoSubTree.Checked
            _CheckedRdoOneLevel = Me.rdoOneLevel.Checked
            _Value = Me.txtData.Text
        Else
            _CheckedRdoSubTree = myOriginalRdoSubTree
            _CheckedRdoOneLevel = myOriginalRdoOneLevel
            _Value = myOriginalText
        End If

    End Sub

    ''' <summary>コントロールの有効、無効に関わらず、データを返す（ShowState用)。</summary>
    ''' <param name="_Value">パラメータタイトル</param>
    ''' <returns>表示文字列</returns>
    Public Function GetText(ByVal _Value As String) As String
        Dim strReturn As String

        If Me.Enabled Then

            Dim noBrainStormLength As Integer
            Dim strSearchBase As String
            If Me.rdoSubTree.Checked Then '選択されている方がWholeである場合は選択されている方のテキストを後ろに追加するため長さを別途計算
                ' The sum predicts the length of the CreateValueList output: item name, search
                ' base, radio-title item name and the selected radio text, plus 6 for the literal
                ' "={", "}, " and "=" that CreateValueList inserts.
                noBrainStormLength = GUI.UserComponent.CTitle.GetItemName(_Value).Length + Me.txtData.Text.Length + GUI.UserComponent.CTitle.GetItemName(lblRdoTitle.Text).Length + Me.rdoSubTree.Text.Length + 6
            Else
                noBrainStormLength = GUI.UserComponent.CTitle.GetItemName(_Value).Length + Me.txtData.Text.Length + GUI.UserComponent.CTitle.GetItemName(lblRdoTitle.Text).Length + Me.rdoOneLevel.Text.Length + 6
            End If
            ''脳ブレを加えたものが定義値を超えている場合は、超えた分を切って最後に"..."をつける
            If noBrainStormLength > MAXLIMITOFSEARCHBASE Then
                ' Example: item names of 5 and 6 characters, radio text of 3 and a 250-character
                ' base give 270, which is 11 over; the base keeps its first 236 characters plus
                ' "..." (239), so the total comes back to exactly 259.
                Dim lengthOfOver As Integer = noBrainStormLength - MAXLIMITOFSEARCHBASE
                strSearchBase = Me.txtData.Text.Substring(0, Me.txtData.Text.Length - lengthOfOver - SEARCHBASEPADDINCHAR.Length) + SEARCHBASEPADDINCHAR
            Else
                strSearchBase = Me.txtData.Text
            End If

            If Me.rdoSubTree.Checked Then
                Return CreateValueList(_Value, strSearchBase, Me.rdoSubTree.Text)
            Else
                Return CreateValueList(_Value, strSearchBase, Me.rdoOneLevel.Text)
            End If
        Else
            ' A disabled control shows the parameter info's no-setting message instead of its
            ' values.
            strReturn = myParameterInfo.GetNoSettingMessage()
        End If
        Return strReturn
    End Function

    ''' <summary>コントロールの有効、無効に関わらず、データを返す（取得用）。</summary>
    ''' <param name="_Value">パラメータタイトル</param>
    ''' <returns>表示文字列</returns>
    Public Function GetValue(ByVal _Value As String) As String
        ' Unlike GetText, this ignores Enabled and never shortens the base, so it always reflects
        ' the live controls.
        If Me.rdoSubTree.Checked Then
            Return CreateValueList(_Value, Me.txtData.Text, Me.rdoSubTree.Text)
        Else
            Return CreateValueList(_Value, Me.txtData.Text, Me.rdoOneLevel.Text)
        End If
    End Function

    Public Function CreateValueList(ByVal _Title As String, ByVal _Value As String, ByVal _CheckedText As String) As String
        ' An empty or Nothing search base is returned as it is, so an unset base produces no
        ' "name={}" fragment.
        If String.IsNullOrEmpty(_Value) Then
            Return _Value
        End If
        Dim defineName As String = GUI.UserComponent.CTitle.GetItemName(_Title)
        Dim defineRdoName As String = GUI.UserComponent.CTitle.GetItemName(Me.lblRdoTitle.Text)

        ' Colons, such as the one InitControl appends to lblRdoTitle, are removed from both names
        ' before they are placed in the string.
        If defineName.Contains(":") Then
            defineName = defineName.Replace(":", "")
        End If
        If defineRdoName.Contains(":") Then
            defineRdoName = defineRdoName.Replace(":", "")
        End If

        ' Example: name Base, base dc=a and checked text Sub give "Base={dc=a}, X=Sub", where X is
        ' GetItemName applied a second time to the colon-stripped radio title.
        Return defineName & "={" & _Value & "}, " & GUI.UserComponent.CTitle.GetItemName(defineRdoName) & "=" & _CheckedText
    End Function


#End Region

    ''' <summary>
    ''' 初期化を行う
    ''' </summary>
    ''' <param name="objDefineItem">定義情報</param>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                    ByVal objTextBoxType As GUI.UserComponent.PsaInputText.ControlType, _
                    ByRef objToolTip As System.Windows.Forms.ToolTip, _
                    ByRef objLabelNecessary As Label, ByVal objParameterInfo As CParameterInfo)
        ' Stores the parameter info that GetText needs for disabled controls, then passes tooltip,
        ' required-mark label and title label setup to the shared radio helper and to txtData.
        myParameterInfo = objParameterInfo
        GUI.UserComponent.CRadioButton.InitControl(Me.rdoSubTree, objToolTip)
        GUI.UserComponent.CRadioButton.InitControl(Me.rdoOneLevel, objToolTip)


        ''パラメータタイトル「：」付加
        txtData.InitControl(objDefineItem, objTextBoxType, objLabelNecessary, lblTitle, objToolTip)
        ' Each call appends one more colon to the radio title label.
        Me.lblRdoTitle.Text = Me.lblRdoTitle.Text & ":"
    End Sub


#Region "inside event"
    ''' <summary>
    ''' Both radio handlers forward to DataChanged; when the two buttons share a container,
    ''' switching scope unchecks one and checks the other, so the event fires twice.
    ''' </summary>
    Private Sub rdoSubTreeText_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSubTree.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub rdoOneLevelText_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoOneLevel.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Text edits, including the assignment made in SetData, are reported as DataChanged with this
    ''' control as the sender.
    ''' </summary>
    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtData.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

End Class
End Namespace
