' A dialog for entering one IC card ID and choosing its card type. On Load it builds the type
' combo from the enabled card type list, using SetDispCardType for the display text. It preselects
' the stored CardType, or else the first entry, and sets the ID box MaxLength for that type. On OK
' the typed text and the selected value are copied into CardId and CardType. The dialog closes
' with OK only if chkCardId accepts the length and hex format; otherwise an error message is shown
' and the dialog stays open. CardTypeList, CardType, CardId and the auth device controller are all
' read during Load, so the caller sets them before showing the form.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.Library.UserAuth

Namespace GUI.Setting.Authentication.User
Public Class FCardIdInput

    ''' <summary>
    ''' Holds the card type value, not its display text. chkCardId and the combo's SelectedValue
    ''' compare against this value form, such as "Felica" or "ExtraCardType_117".
    ''' </summary>
    Private myCardType As String
    Private myCardId As String
    Private myCardTypeList As AdminSetting.Permanent.Parameter.CEnableCardTypeList
    Private myMessageBox As CMessageBox

    Public Sub New(ByVal _HelpFolderPath As String, ByVal _ParameterInfo As CParameterInfo)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_HelpFolderPath, _ParameterInfo)

    End Sub


    Private m_AuthDeviceController As CardPluginLibrary.AuthDeviceControl.CAuthDeviceController
    ''' <summary>
    ''' AuthDeviceControllerを外部からセットする
    ''' </summary>
    Public Sub SetAuthDeviceController(ByVal controller As CardPluginLibrary.AuthDeviceControl.CAuthDeviceController)
        ' Load reads SelectedPluginID from this controller for every listed type, and
        ' SetDispCardType changes that ID on it only for the duration of one lookup.
        m_AuthDeviceController = controller
    End Sub

    ''' <summary>
    ''' カードタイプ
    ''' </summary>
    Public Property CardType() As String
        Get
            Return Me.myCardType
        End Get
        Set(ByVal Value As String)
            Me.myCardType = Value
        End Set
    End Property

    ''' <summary>
    ''' カードＩＤ
    ''' </summary>
    Public Property CardId() As String
        Get
            Return Me.myCardId
        End Get
        Set(ByVal Value As String)
            Me.myCardId = Value
        End Set
    End Property
    ''' <summary>
    ''' Each entry becomes one combo item during Load, in list order.
    ''' </summary>
    Public Property CardTypeList() As AdminSetting.Permanent.Parameter.CEnableCardTypeList
        Get
            Return Me.myCardTypeList
        End Get
        Set(ByVal value As AdminSetting.Permanent.Parameter.CEnableCardTypeList)
            Me.myCardTypeList = value
        End Set
    End Property
    Private Sub myInit(ByVal strHelpFolderPath As String, ByVal oParameterInfo As CParameterInfo)
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, Nothing, Nothing, ToolTip1, HelpProvider1, strHelpFolderPath, True, False, True)
        'メッセージボックス
        myMessageBox = New CMessageBox(oParameterInfo.MessageBoxTitle)
        Me.ToolTip1.SetToolTip(Me.txtCardId, CResource.GetResource("GUI_Setting_Authentication_User_FCardIdInput_txtCardId_ToolTip", "", ""))
        ' With CancelButton set, pressing Escape raises btnCancel's Click, so Escape ends the
        ' dialog through the same Cancel path as the button.
        Me.CancelButton = Me.btnCancel
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Both properties are assigned before validation. A rejected entry therefore still leaves
        ' the typed values in CardId and CardType, while DialogResult stays unset and the form
        ' remains open.
        CardId = Me.txtCardId.Text
        CardType = Me.cmbCardType.SelectedValue.ToString()
        If chkCardId() = True Then
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub FCardIdInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim objtempAuthCardType As New AdminSetting.Permanent.Parameter.CEnableCardType
        Dim arrCardTypeList As ArrayList = New ArrayList()

        For Each objCardType As AdminSetting.Permanent.Parameter.CEnableCardType In myCardTypeList
            ' Under this plugin ExtraCardType_143 is listed with the value "Multiple", so
            ' validation and MaxLength treat it as Multiple. The check runs once per item, and
            ' SetDispCardType restores SelectedPluginID before returning.
            If "OMNIKEY 5427CK (AU-205H)".Equals(m_AuthDeviceController.SelectedPluginID) Then
                If objCardType.CardType = "ExtraCardType_143" Then
                    ' For example, ExtraCardType_143 becomes the item with value "Multiple", and
                    ' its text comes from the lblICTypeResult13 resource, the same text a real
                    ' "Multiple" entry shows.
                    Dim listItemMultiple As CComboBoxListItem = New CComboBoxListItem("Multiple", SetDispCardType("Multiple"))
                    arrCardTypeList.Add(listItemMultiple)
                Else
                    Dim listItem1 As CComboBoxListItem = New CComboBoxListItem(objCardType.CardType, SetDispCardType(objCardType.CardType))
                    arrCardTypeList.Add(listItem1)
                End If
            Else
                '通常の処理
                Dim listItem1 As CComboBoxListItem = New CComboBoxListItem(objCardType.CardType, SetDispCardType(objCardType.CardType))
                arrCardTypeList.Add(listItem1)
            End If
        Next

        ' カードタイプコンボボックス
        CFormUtility.SetComboBoxItem(Me.cmbCardType, arrCardTypeList)
        If Me.cmbCardType.Items.Count > 0 Then
            If Me.CardType.Length > 0 Then
                ' Selection is by value, so a preset CardType must match an item value exactly;
                ' display text does not count.
                Me.cmbCardType.SelectedValue = Me.CardType
            Else
                Me.cmbCardType.SelectedIndex = 0
                SetCardIdMaxLength()
            End If

            ' With only one type there is nothing to choose, so the combo is locked on that entry.
            If cmbCardType.Items.Count = 1 Then
                cmbCardType.Enabled = False
            Else
                cmbCardType.Enabled = True
            End If

        Else
            Me.cmbCardType.Enabled = False
        End If

        ' カードID
        Me.txtCardId.Text = Me.CardId
        SetCardIdMaxLength()
    End Sub

    ''' <summary>
    ''' Validation runs in two stages. First each type gets a length rule: Felica 16, Mifare 8, the
    ''' Fcf/Ssfc group 544, the Hid group 32, Android 16 or 32, Multiple non-empty,
    ''' ExtraCardType_117 up to 256, anything else up to 1024. Then every type except
    ''' ExtraCardType_117 must have even length and consist of hex pairs. An empty ID passes both
    ''' stages for the last two rules.
    ''' </summary>
    Private Function chkCardId() As Boolean
        If CardType = "Felica" Then
            If CardId.Length <> 16 Then
                ''エラーメッセージ
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_Format", "")
                Return False
            End If
        ElseIf CardType = "Mifare" Then
            If CardId.Length <> 8 Then
                ''エラーメッセージ
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_Format", "")
                Return False
            End If
        ElseIf CardType = "FcfCampus" OrElse CardType = "FcfGeneral" OrElse CardType = "Ssfc" Then
            If CardId.Length <> 544 Then
                ''エラーメッセージ
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_Format", "")
                Return False
            End If
        ElseIf CardType = "Hid" OrElse CardType = "HidIClass" OrElse CardType = "FelicaPrivate" OrElse CardType = "MifarePid" Then
            If CardId.Length <> 32 Then
                ''エラーメッセージ
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_Format", "")
                Return False
            End If
        ElseIf CardType = "Multiple" Then
            If CardId.Length = 0 Then
                ''エラーメッセージ
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_Format", "")
                Return False
            End If
        ElseIf CardType = "Android" Then
            If CardId.Length <> 16 AndAlso CardId.Length <> 32 Then
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_Format", "")
                Return False
            End If
        ElseIf CardType = "ExtraCardType_117" Then
            If CardId.Length > 256 Then
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_Format", "")
                Return False
            End If
        Else
            If CardId.Length > 1024 Then
                myMessageBox.ShowErrorMsgBackDetail("ValidateError_Format", "")
                Return False
            End If
        End If
        ' ExtraCardType_117 skips the hex stage, so any characters up to 256 long are accepted.
        If CardType <> "ExtraCardType_117" Then
            '長さのチェック
            If (CardId.Length Mod 2) <> 0 Then
                ' Only the hex-stage failures record this error item; the length-stage failures
                ' above show a message without setting it.
                Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error

                myMessageBox.ShowErrorMsgBackDetail("ValidateError_HexFormat", "")
                Return False
            End If
            '１文字目から順に１バイトずつHexにパースしてみる（出来ないものがあればＯＫではない）
            Dim tmp_Byte As Byte
            Dim bcard_Id As String = Me.CardId
            ' The loop walks character pairs. An 8-character Mifare ID gives i = 0 to 3, parsing
            ' the pairs at offsets 0, 2, 4 and 6, so "0123ABCG" fails on "CG". AllowHexSpecifier
            ' accepts upper- and lower-case digits without any prefix.
            For i As Integer = 0 To bcard_Id.Length \ 2 - 1
                If Byte.TryParse(bcard_Id.Substring(i * 2, 1) + bcard_Id.Substring((i * 2) + 1, 1), System.Globalization.NumberStyles.AllowHexSpecifier, Nothing, tmp_Byte) = False Then
                    Validater.ErrorItem_AUTH_USER_SETTING = Constant.Fixed.AUTH_USER_SETTING.IcCard_ID_Input_Error

                    myMessageBox.ShowErrorMsgBackDetail("ValidateError_HexFormat", "")
                    Return False
                End If
            Next
        End If
        Return True

    End Function

    Private Sub cmbCardType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCardType.SelectedIndexChanged
        SetCardIdMaxLength()
    End Sub

    ''' <summary>
    ''' These limits mirror the length rules in chkCardId and must change together with them.
    ''' "Multiple" is effectively unlimited. A missing selection converts to an empty string and
    ''' falls to the 1024 default.
    ''' </summary>
    Private Sub SetCardIdMaxLength()
        Select Case Convert.ToString(Me.cmbCardType.SelectedValue)
            Case "Felica"
                Me.txtCardId.MaxLength = 16
            Case "Multiple"
                Me.txtCardId.MaxLength = Integer.MaxValue
            Case "Mifare"
                Me.txtCardId.MaxLength = 8
            Case "FcfCampus", "FcfGeneral", "Ssfc"
                Me.txtCardId.MaxLength = 544
            Case "HidIClass", "MifarePid", "Hid", "FelicaPrivate"
                Me.txtCardId.MaxLength = 32
            Case "Android"
                Me.txtCardId.MaxLength = 32
            Case "ExtraCardType_117"
                Me.txtCardId.MaxLength = 256
            Case Else
                Me.txtCardId.MaxLength = 1024
        End Select
    End Sub

    ''' <summary>
    ''' コンボボックス表示用のディスプレイ文字列に変換する
    ''' </summary>
    Private Function SetDispCardType(ByVal sCardType As String) As String
        ' Turns a card type value into combo text. Fixed types map to fixed resource keys.
        ' ExtraCardType names are parsed to ECardType and their name is asked of the selected
        ' plugin. Any other string is returned unchanged.
        Select Case sCardType
            Case "Felica"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
            Case "Mifare"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
            Case "FcfGeneral"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
            Case "FcfCampus"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
            Case "FelicaPrivate"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")
            Case "Ssfc"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
            Case "MifarePid"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
            Case "Multiple"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
            Case "Android"
                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
            Case Else
                'NFC機の場合、CardTypeはExtraCardType_xxで返される。
                If sCardType IsNot Nothing AndAlso sCardType.StartsWith("ExtraCardType") Then
                    Dim sExtraCardName As String = Nothing
                    Dim eCardId As CardPluginLibrary.AuthDeviceControl.CCardTypeInfo.ECardType = 0
                    Dim sPrevPluginID As String = Nothing
                    Dim bPluginChanged As Boolean = False
                    Try
                        ' Enum.Parse throws for a name not defined in ECardType; the Catch then
                        ' returns the raw type string as its display text.
                        eCardId = CType([Enum].Parse(GetType(CardPluginLibrary.AuthDeviceControl.CCardTypeInfo.ECardType), sCardType), CardPluginLibrary.AuthDeviceControl.CCardTypeInfo.ECardType)
                        If eCardId = CardPluginLibrary.AuthDeviceControl.CCardTypeInfo.ECardType.ExtraCardType_117 Then
                            ' This writes to the controller, so the name lookup below uses
                            ' "KeyBoardEmulation". The previous ID is restored in Finally.
                            sPrevPluginID = m_AuthDeviceController.SelectedPluginID
                            m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                            bPluginChanged = True
                        End If
                        ' Under this reader, ExtraCardType_Multiple shows the same resource text
                        ' as "Multiple" instead of the plugin's name.
                        If "OMNIKEY 5427CK (AU-205H)".Equals(m_AuthDeviceController.SelectedPluginID) Then
                            If eCardId = CardPluginLibrary.AuthDeviceControl.CCardTypeInfo.ECardType.ExtraCardType_Multiple Then
                                Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                            End If
                        End If
                        sExtraCardName = m_AuthDeviceController.GetSelectedPlugin().GetCardInfo(eCardId).CardTypeInfo.DisplayCardName
                        ' A missing or empty plugin name falls back to the raw type string, e.g.
                        ' "ExtraCardType_117".
                        If sExtraCardName IsNot Nothing AndAlso sExtraCardName.Length > 0 Then
                            Return sExtraCardName
                        Else
                            Return sCardType
                        End If
                    Catch ex As Exception
                        Return sCardType
                    Finally
                        ' Finally runs on every exit from the Try, including the Return statements
                        ' and the Catch, so the controller is never left on "KeyBoardEmulation"
                        ' after this lookup.
                        If bPluginChanged Then
                            m_AuthDeviceController.SelectedPluginID = sPrevPluginID
                        End If
                    End Try
                Else
                    Return sCardType
                End If
        End Select
    End Function

End Class
End Namespace
