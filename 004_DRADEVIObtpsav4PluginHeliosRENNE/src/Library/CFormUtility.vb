' Shared WinForms helpers that give dialogs a common fixed-size look, fill control, menu and
' tooltip text from resources keyed by type name and control-name paths, place standard footer
' controls, open help, and move paper-size values between 0.01 mm integers and NumericUpDown boxes
' in millimetres, decimal inches or fractional inches. SetFormStyle is the main entry point. It
' sets window flags, then walks the control tree through SetResourceForm and SetResourceText, then
' walks it again with SetLabelPosition, and finally applies the size, the help namespace and the
' minimum button heights, in that order. Resource keys grow by "." plus a control name at each
' level of recursion, and menu keys grow by "_" plus an index. The only shared state is a lazily
' created help parent control, and every unit conversion clamps its result into the target box's
' Minimum..Maximum before assigning it.
Imports System.Windows.Forms
Namespace Library
''' <summary>
''' Every member is Shared and no instance state exists, so callers use the class name directly. The
''' only mutable field is the help parent created on first use by DoShowHelp.
''' </summary>
Public Class CFormUtility

    '最小のボタン高さ
    Private Const MINIMUM_BUTTON_HEIGHT As Integer = 26

    '通常ボタン高さ
    Public Const DEFAULT_BUTTON_HEIGHT As Integer = 24
    '通常ボタン横幅
    Public Const DEFAULT_BUTTON_WIDTH As Integer = 108

    '通常Helpリンクラベル高さ
    Public Const DEFAULT_HELP_HEIGHT As Integer = 20
    '通常Helpリンクラベル横幅
    Public Const DEFAULT_HELP_WIDTH As Integer = 100
    '通常Helpリンクラベル左位置
    Public Const DEFAULT_HELP_LEFT As Integer = 8

    ''' <summary>
    ''' File name that SetFormStyle joins to the caller's folder when a provider has no namespace
    ''' yet. SetHelp assigns it bare, without any folder.
    ''' </summary>
    Private Const HELP_FILE_NAME As String = "HeliosRENNEVOPh21MR.chm"

    ''' <summary>
    ''' Unparented control used as the help window's parent in DoShowHelp, created once and reused.
    ''' </summary>
    Private Shared m_objHelpParent As Control = Nothing

    ''' <summary>
    ''' Readable names for the blnEnableMultiSelect argument of SetListViewStyle, which copies the
    ''' value straight into ListView.MultiSelect.
    ''' </summary>
    Public Const EnableMultiSelect As Boolean = True
    Public Const DisableMultiSelect As Boolean = False

    ''' <summary>
    ''' 標準画面スタイル設定
    ''' </summary>
    ''' <param name="frm">設定対象フォーム</param>
    ''' <param name="objFormSizeType">フォームの種類</param>
    ''' <param name="objAcceptButton">OKボタン</param>
    ''' <param name="objCancelButton">キャンセルボタン</param>
    ''' <param name="objWizardBackButton">戻るボタン</param>
    ''' <param name="objToolTip">ツールチップ</param>
    ''' <param name="objHelpProvider">ヘルププロバイダー</param>
    ''' <param name="bCloseButtonEnabled">フォームの閉じる ボタンの制御用</param>
    ''' <remarks></remarks>
    Public Shared Sub SetFormStyle(ByVal frm As Form, _
                                    ByVal objFormSizeType As FormSizeType, _
                                    ByVal objAcceptButton As Button, _
                                    ByVal objCancelButton As Button, _
                                    ByVal objWizardBackButton As Button, _
                                    ByVal objToolTip As ToolTip, _
                                    ByVal objHelpProvider As HelpProvider, _
                                    ByVal strHelpFolderPath As String, _
                                    ByVal bCloseButtonEnabled As Boolean, _
                                    Optional ByVal bShowInTaskBar As Boolean = False, _
                                    Optional ByVal bSetMinimumSize As Boolean = True)

        With frm
            ' Scaling is turned off before any size is set, so the pixel sizes chosen below are
            ' applied as given rather than rescaled to the font or DPI.
            .AutoScaleMode = AutoScaleMode.None

            .StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            ' With KeyPreview on, the form sees key events before the focused control does, so
            ' form-level key handlers run for every key.
            .KeyPreview = True

            '固定枠
            .FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog

            ' When the close button is wanted, only the minimize box is removed. Otherwise the
            ' whole control box goes, which removes close, minimize, maximize and the system menu
            ' together, and the size grip is hidden too.
            If bCloseButtonEnabled = True Then
                .MinimizeBox = False
            Else
                .ControlBox = False
                .SizeGripStyle = SizeGripStyle.Hide
            End If

            '最大化表示を無効
            .MaximizeBox = False
            .ShowInTaskbar = bShowInTaskBar

            ' Enter clicks the accept button and Esc clicks the cancel button. Either argument may
            ' be Nothing, which leaves that key unbound.
            .AcceptButton = objAcceptButton
            .CancelButton = objCancelButton

            'リソース設定
            SetResourceForm(frm, objToolTip)

            ' Set to True by SetLabelPosition when any control named pnlHeader or pnlFooter is
            ' found at any depth. It is passed ByRef so that the recursive calls can report back.
            Dim bFoundPnlFooter As Boolean = False

            'ラベル位置設定
            SetLabelPosition(frm.Controls, frm.Name, bFoundPnlFooter)

            ' The 600x440 set here survives only when objFormSizeType falls into Case Else,
            ' because Case Else reads the current Width and Height. For example, Size_600_700 on a
            ' form with a footer ends at 600x440, while Size_480_360 on the same form ends at
            ' 480x360.
            If bFoundPnlFooter = True Then
                .Size = New System.Drawing.Size(600, 440)
                .MinimumSize = New System.Drawing.Size(600, 440)
            End If

            Dim intDefaultWidth As Integer
            Dim intDefaultHeight As Integer

            ' Maps each enum value to its width and height, so Size_400_180 gives 400 wide and 180
            ' high. The chosen pair is used for Size and, when bSetMinimumSize is True, for
            ' MinimumSize too, so the dialog cannot be shrunk below it.
            Select Case objFormSizeType
                Case FormSizeType.Size_760_550
                    intDefaultWidth = 760
                    intDefaultHeight = 550
                Case FormSizeType.Size_600_440
                    intDefaultWidth = 600
                    intDefaultHeight = 440
                Case FormSizeType.Size_480_360
                    intDefaultWidth = 480
                    intDefaultHeight = 360
                Case FormSizeType.Size_400_240
                    intDefaultWidth = 400
                    intDefaultHeight = 240
                Case FormSizeType.Size_400_180
                    intDefaultWidth = 400
                    intDefaultHeight = 180
                Case FormSizeType.Size_800_600
                    intDefaultWidth = 800
                    intDefaultHeight = 600
                Case FormSizeType.Size_600_490
                    intDefaultWidth = 600
                    intDefaultHeight = 490
                ' Reached by Size_600_700, which has no case of its own, and by any out-of-range
                ' enum value. The form keeps its current size, including the footer size set just
                ' above.
                Case Else
                    intDefaultWidth = .Width
                    intDefaultHeight = .Height
            End Select

            '大きさを指定
            .Size = New System.Drawing.Size(intDefaultWidth, intDefaultHeight)

            '最小の大きさを指定
            If bSetMinimumSize Then
                ' The minimum size is set after Size, so a form that is already at the minimum
                ' cannot be refused the new size.
                .MinimumSize = New System.Drawing.Size(intDefaultWidth, intDefaultHeight)
            End If

            .AutoScaleMode = AutoScaleMode.None

            'ヘルプ名前空間設定
            If objHelpProvider IsNot Nothing Then
                ' An empty namespace becomes folder + "\" + HELP_FILE_NAME. A non-empty one is
                ' treated as a file name relative to the folder, so running this a second time on
                ' the same provider would put the folder in front again.
                If objHelpProvider.HelpNamespace = "" Then
                    objHelpProvider.HelpNamespace = strHelpFolderPath & "\" & HELP_FILE_NAME
                Else
                    objHelpProvider.HelpNamespace = strHelpFolderPath & "\" & objHelpProvider.HelpNamespace
                End If
                ' The navigator is registered for the form itself, which DoShowHelp later reads
                ' back together with the form's keyword.
                objHelpProvider.SetHelpNavigator(frm, HelpNavigator.Topic)
            End If

            '※Vistaのテーマと混在しないよう、テーマ無効のコントロールの高さを小さいままにならないようにする
            If objAcceptButton IsNot Nothing Then
                ' MINIMUM_BUTTON_HEIGHT (26) is 2 more than DEFAULT_BUTTON_HEIGHT (24). A footer
                ' button that SetLabelPosition sized to top 12 and height 24 therefore becomes top
                ' 10 and height 26, keeping its bottom edge at 36, and its text alignment goes
                ' from TopCenter back to MiddleCenter. The same step is repeated for the cancel
                ' and back buttons below.
                If objAcceptButton.Height < MINIMUM_BUTTON_HEIGHT Then
                    objAcceptButton.Top = objAcceptButton.Top - 2
                    objAcceptButton.Height = MINIMUM_BUTTON_HEIGHT
                    objAcceptButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                End If
            End If
            If objCancelButton IsNot Nothing Then
                If objCancelButton.Height < MINIMUM_BUTTON_HEIGHT Then
                    objCancelButton.Top = objCancelButton.Top - 2
                    objCancelButton.Height = MINIMUM_BUTTON_HEIGHT
                    objCancelButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                End If
            End If
            If objWizardBackButton IsNot Nothing Then
                If objWizardBackButton.Height < MINIMUM_BUTTON_HEIGHT Then
                    objWizardBackButton.Top = objWizardBackButton.Top - 2
                    objWizardBackButton.Height = MINIMUM_BUTTON_HEIGHT
                    objWizardBackButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
                End If
            End If
        End With

    End Sub
    ''' <summary>
    ''' リソース設定
    ''' </summary>
    ''' <param name="frm"></param>
    ''' <remarks></remarks>
    Private Shared Sub SetResourceForm(ByVal frm As Form, Optional ByVal objToolTip As ToolTip = Nothing)

        With frm
            If .GetType().ToString().Trim <> "" Then
                ' The caption's key is the full type name of the form alone, with an empty tag,
                ' and an empty string is passed as the third argument.
                .Text = CResource.GetResource(.GetType().ToString(), "", "")
            End If

            ' Child keys start from the form's full type name, so a Label named lblA inside a
            ' Panel named pnlB of form type N.FrmX is looked up as "N.FrmX.pnlB.lblA".
            SetResourceText(.GetType().ToString(), .Controls, objToolTip)
        End With

    End Sub

    ''' <summary>
    '''  リソース設定
    ''' </summary>
    ''' <param name="ctl">対象コントロール</param>
    ''' <remarks></remarks>
    Private Shared Sub SetResourceText(ByVal strNameSpace As String, ByVal objCtls As Control.ControlCollection, Optional ByVal objToolTip As ToolTip = Nothing)
        Dim strText As String
        Dim bSetToolTip As Boolean

        Dim blnMultiLineTextBox As Boolean = False

        ' Every child is visited and recursed into whatever its type, so labels nested in panels,
        ' group boxes and tab pages are reached. Only the controls that IsDispLabelControl accepts
        ' get new text.
        For Each ctl As Control In objCtls

            '表示のみのコントロールの場合
            If CFormUtility.IsDispLabelControl(ctl, blnMultiLineTextBox) = True Then
                'コントロールに対する文言取得
                strText = CResource.GetResource(GetResourceCodeByControl(strNameSpace, ctl), Convert.ToString(ctl.Tag), ctl.Text)

                ' The flag is set by IsDispLabelControl only for multiline text boxes, so that a
                ' resource string holding bare LF line breaks shows as separate lines. Single-line
                ' controls keep the text unchanged.
                If blnMultiLineTextBox = True And strText IsNot Nothing Then
                    '１行テキストボックス変換「\n」→vbCrLf
                    strText = strText.Replace(vbLf, System.Environment.NewLine)
                End If

                ' The current Text is passed as the third argument to GetResource above, and
                ' whatever comes back, including Nothing, replaces it.
                ctl.Text = strText
            End If

            ' Without a ToolTip object no tooltip is set at this level or below, because the
            ' recursion then omits the optional argument.
            If objToolTip IsNot Nothing Then
                'ツールチップ設定(戻り値は次のコントロールに対する名前空間)
                bSetToolTip = SetToolTip(strNameSpace, ctl, objToolTip)
            Else
                bSetToolTip = False
            End If

            ' SetToolTip never changes its result from True, so whenever a ToolTip was given it is
            ' passed down to every level.
            If bSetToolTip = True Then
                SetResourceText(strNameSpace & "." & ctl.Name.ToString(), ctl.Controls, objToolTip)
            Else
                SetResourceText(strNameSpace & "." & ctl.Name.ToString(), ctl.Controls)
            End If

        Next

    End Sub
    ''' <summary>
    ''' リソースコード取得
    ''' </summary>
    ''' <param name="strNameSpace">名前空間</param>
    ''' <param name="objCtl">コントロール</param>
    ''' <returns>リソースコード</returns>
    ''' <remarks></remarks>
    Private Shared Function GetResourceCodeByControl(ByVal strNameSpace As String, ByVal objCtl As Control) As String
        ' The key is the namespace path plus "." plus the control name. An unnamed control
        ' therefore yields a key ending in "." alone.
        Return strNameSpace & "." & objCtl.Name.ToString()
    End Function
    ''' <summary>
    ''' 表示のみコントロールかを判断する
    ''' </summary>
    ''' <param name="objCtl">コントロール</param>
    ''' <param name="blnMultiLineTextBox">出力用(行テキストボックスかを判定）</param>
    ''' <returns>判定結果(true:表示対象/false：表示対象外)</returns>
    ''' <remarks></remarks>
    Private Shared Function IsDispLabelControl(ByVal objCtl As Control, ByRef blnMultiLineTextBox As Boolean) As Boolean
        ' Only the last dot-separated part of the runtime type name is compared below. A subclass
        ' with its own class name matches no case and is treated as not displayable.
        Dim aryClassName() As String = objCtl.GetType.ToString().Split("."c)
        Dim strClassName As String

        ' Reset on every call, so a stale True from the previous control in the loop cannot reach
        ' this one.
        blnMultiLineTextBox = False

        strClassName = aryClassName(aryClassName.GetUpperBound(0))

        Select Case strClassName
            Case "Label"
                Return True
            Case "CheckBox"
                Return True
            Case "RadioButton"
                Return True
            Case "Button"
                Return True
            Case "TabPage"
                Return True
            Case "GroupBox"
                Return True
            Case "LinkLabel"
                Return True
            Case "MenuItem"
                Return True
            ' Multiline text boxes are used as display-only text. They are made read-only and
            ' removed from the tab order as a side effect, and their resource text then gets
            ' line-break conversion. Single-line boxes keep the user's input untouched.
            Case "TextBox"
                Dim objTextBox As TextBox
                objTextBox = DirectCast(objCtl, TextBox)
                If objTextBox.Multiline = True Then
                    '１行テキストボックス変換
                    objTextBox.ReadOnly = True
                    objTextBox.TabStop = False
                    blnMultiLineTextBox = True
                    Return True
                Else
                    Return False
                End If
            ' Everything else, including ComboBox, ListView and panels, keeps its designer text.
            Case Else
                Return False
        End Select

    End Function
    ''' <summary>
    ''' リソースツールチップ設定
    ''' </summary>
    ''' <param name="strNameSpace">名前空間</param>
    ''' <param name="ctl">対象コントロール</param>
    ''' <param name="objToolTip">ツールチップオブジェクト</param>
    ''' <returns>true:次のコントロールも検索、false:次のコントロールは検索なし</returns>
    ''' <remarks></remarks>
    Private Shared Function SetToolTip(ByVal strNameSpace As String, ByVal ctl As Control, ByVal objToolTip As ToolTip) As Boolean
        ' bMore is never reassigned, so the function always returns True. The tooltip is set only
        ' as a side effect.
        Dim bMore As Boolean = True
        Dim strToolTip As String

        ' The key is the same path as the control's text key with "_ToolTip" added, for example
        ' "N.FrmX.pnlB.btnOK_ToolTip".
        If (IsDispToolTip(ctl) = True) Then
            strToolTip = CResource.GetResource(strNameSpace & "." & ctl.Name & "_ToolTip", "", "").Trim()
            ' A key that resolves to blank or whitespace leaves any tooltip that was already set
            ' unchanged, rather than clearing it.
            If strToolTip.Trim() <> "" Then
                objToolTip.SetToolTip(ctl, strToolTip)
            End If
        End If

        Return bMore
    End Function
    ''' <summary>
    ''' ツールチップロード対象コントロールか否か
    ''' </summary>
    ''' <param name="objCtl">コントロール</param>
    ''' <returns>判定結果</returns>
    ''' <remarks></remarks>
    Private Shared Function IsDispToolTip(ByVal objCtl As Control) As Boolean
        ' This uses the same last-segment class-name match as IsDispLabelControl, but the set
        ' differs: Label is excluded and ComboBox is included.
        Dim aryClassName() As String = objCtl.GetType.ToString().Split("."c)
        Dim strClassName As String
        strClassName = aryClassName(aryClassName.GetUpperBound(0))

        Select Case strClassName
            Case "Label"
                Return False
            Case "CheckBox"
                Return True
            Case "RadioButton"
                Return True
            Case "Button"
                Return True
            Case "LinkLabel"
                Return True
            Case "ComboBox"
                Return True
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' ラベル位置設定
    ''' </summary>
    ''' <param name="ctls">コントロールコレクション</param>
    ''' <remarks></remarks>
    Public Shared Sub SetLabelPosition(ByVal ctls As Control.ControlCollection, ByVal parentCtlName As String, ByRef bFoundPnlFooter As Boolean)

        ' Controls are matched by their Name only. Placement of footer buttons depends on
        ' parentCtlName, which is the Name of the container one level up, because the recursion
        ' below passes ctl.Name.
        For Each ctl As Control In ctls

            Select Case ctl.Name

                ' Title and process labels are placed at fixed pixel positions wherever they sit
                ' in the tree. These positions fit the 600-pixel-wide layout set when a footer is
                ' found.
                Case "lblTitle"
                    ctl.Left = 8
                    ctl.Top = 12
                    ctl.Width = 464
                    ctl.Height = 28

                ' The process label's Top reuses DEFAULT_BUTTON_HEIGHT (24) as its vertical
                ' offset, and its text is aligned to the bottom. The cast assumes this control is
                ' a Label.
                Case "lblProcess"
                    ctl.Left = 540
                    ctl.Top = DEFAULT_BUTTON_HEIGHT
                    ctl.Width = 40
                    ctl.Height = 16
                    CType(ctl, Label).TextAlign = System.Drawing.ContentAlignment.BottomCenter

                Case "lblGuidunce"
                    ctl.Left = 16
                    ctl.Top = 338
                    ctl.Height = 27
                    ctl.Width = 568

                ' A header panel alone also raises the flag, so a form with only pnlHeader still
                ' gets the 600x440 size in SetFormStyle.
                Case "pnlHeader"
                    bFoundPnlFooter = True

                ' The footer panel spans x 0 to 594 and y 367 to 415, inside the 600x440 form that
                ' the flag triggers.
                Case "pnlFooter"
                    ctl.Left = 0
                    ctl.Top = 367
                    ctl.Height = 48
                    ctl.Width = 594
                    bFoundPnlFooter = True

                ' Footer buttons are placed in a single row at Top 12, each 108 wide: back covers
                ' 244–352, next covers 353–461, and cancel covers 472–580. OK at 360–468 occupies
                ' the same slot as next. Outside pnlFooter only the alignment rule is applied.
                Case "btnBack"
                    If (parentCtlName = "pnlFooter") Then
                        ctl.Left = 244
                        ctl.Top = 12
                        ctl.Height = DEFAULT_BUTTON_HEIGHT
                        ctl.Width = DEFAULT_BUTTON_WIDTH
                    End If
                    Dim objButton As Button
                    objButton = DirectCast(ctl, Button)
                    ' A button of 24 or less has its text aligned to the top. SetFormStyle later
                    ' grows the accept, cancel and back buttons it was given to 26 and re-centres
                    ' their text, so this top alignment stays only on the other short buttons.
                    If (objButton.Height <= DEFAULT_BUTTON_HEIGHT) Then
                        objButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
                    End If

                Case "btnNext"
                    If (parentCtlName = "pnlFooter") Then
                        ctl.Left = 353
                        ctl.Top = 12
                        ctl.Height = DEFAULT_BUTTON_HEIGHT
                        ctl.Width = DEFAULT_BUTTON_WIDTH
                    End If
                    Dim objButton As Button
                    objButton = DirectCast(ctl, Button)
                    If (objButton.Height <= DEFAULT_BUTTON_HEIGHT) Then
                        objButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
                    End If

                Case "btnCancel"
                    If (parentCtlName = "pnlFooter") Then
                        ctl.Left = 472
                        ctl.Top = 12
                        ctl.Height = DEFAULT_BUTTON_HEIGHT
                        ctl.Width = DEFAULT_BUTTON_WIDTH

                    End If
                    Dim objButton As Button
                    objButton = DirectCast(ctl, Button)
                    If (objButton.Height <= DEFAULT_BUTTON_HEIGHT) Then
                        objButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
                    End If

                ' OK starts at 360, not 353. It is 108 wide like the others, so it ends at 468,
                ' just before cancel at 472.
                Case "btnOK"
                    If (parentCtlName = "pnlFooter") Then
                        ctl.Left = 360
                        ctl.Top = 12
                        ctl.Height = DEFAULT_BUTTON_HEIGHT
                        ctl.Width = DEFAULT_BUTTON_WIDTH
                    End If
                    Dim objButton As Button
                    objButton = DirectCast(ctl, Button)
                    If (objButton.Height <= DEFAULT_BUTTON_HEIGHT) Then
                        objButton.TextAlign = System.Drawing.ContentAlignment.TopCenter
                    End If

                ' The import button is only resized, not moved, so its designer position inside
                ' the footer is kept.
                Case "btnImport"
                    If (parentCtlName = "pnlFooter") Then
                        ctl.Height = DEFAULT_BUTTON_HEIGHT
                        ctl.Width = DEFAULT_BUTTON_WIDTH
                    End If

                ' The help link sits at the left edge of the footer (x 8, y 16, 100x20). The cast
                ' assumes any control named lnkHelp is a LinkLabel.
                Case "lnkHelp"
                    If (parentCtlName = "pnlFooter") Then
                        ctl.Left = DEFAULT_HELP_LEFT
                        ctl.Top = 16
                        ctl.Width = DEFAULT_HELP_WIDTH
                        ctl.Height = DEFAULT_HELP_HEIGHT
                    End If
                    CType(ctl, LinkLabel).TextAlign = System.Drawing.ContentAlignment.TopLeft

                ' Unnamed or other-named link labels and short buttons get the same alignment
                ' rules as the named ones, at any depth.
                Case Else
                    If TypeOf ctl Is LinkLabel Then
                        CType(ctl, LinkLabel).TextAlign = System.Drawing.ContentAlignment.TopLeft

                    ElseIf TypeOf ctl Is Button Then
                        If (CType(ctl, Button).Height <= DEFAULT_BUTTON_HEIGHT) Then
                            CType(ctl, Button).TextAlign = System.Drawing.ContentAlignment.TopCenter
                        End If
                    End If

            End Select

            ' The recursion runs after the control's own case, so a panel is positioned before its
            ' children are, and each child sees this control's Name as its parent name.
            SetLabelPosition(ctl.Controls, ctl.Name, bFoundPnlFooter)

        Next

    End Sub

    ''' <summary>
    ''' コントロールの文字列を設定する
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <remarks></remarks>
    Public Shared Sub SetControlStyle(ByVal objControl As Control, Optional ByVal objToolTip As ToolTip = Nothing)

        ' For user controls and other containers, the key root is the control's full type name.
        ' Only the children's text and tooltips are set; the container's own Text and any layout
        ' are not touched.
        SetResourceText(objControl.GetType.ToString(), objControl.Controls, objToolTip)
    End Sub

    ''' <summary>
    ''' ０進木のリソースからメニューコンテキストを設定する
    ''' </summary>
    ''' <param name="objControl">対象となるユーザコントロールのインスタンス</param>
    ''' <param name="objContextMenu">ポップアップメニュー</param>
    ''' <remarks></remarks>
    Public Shared Sub SetResourceContext(ByVal objControl As Control, ByVal objContextMenu As ContextMenu)
        ' Context menu items use the owning control's type name as their key root, with the same
        ' index scheme as main menus.
        SetResourceMenuItems(objControl.GetType().ToString(), "", objContextMenu.MenuItems)
    End Sub

    ''' <summary>
    ''' ０進木のリソースからメニューのタイトルを設定する
    ''' </summary>
    ''' <param name="objMainMenu">対象となるフォームのメインメニュー</param>
    ''' <remarks></remarks>
    Public Shared Sub SetResourceMenu(ByVal frm As Form, ByVal objMainMenu As MainMenu)
        ' ０進木を辿りながら、リソースファイル内の対応するキーを取得
        SetResourceMenuItems(frm.GetType().ToString(), "", objMainMenu.MenuItems)
    End Sub

    ''' <summary>
    ''' メニューアイテムのタイトルをリソースから設定する
    ''' </summary>
    ''' <param name="strNameSpace"></param>
    ''' <param name="strParentIndex"></param>
    ''' <param name="objMenuItemCollection"></param>
    ''' <remarks></remarks>
    Private Shared Sub SetResourceMenuItems(ByVal strNameSpace As String, ByVal strParentIndex As String, ByVal objMenuItemCollection As Menu.MenuItemCollection)
        Dim strIndex As String
        Dim strName As String = ""

        ' Keys are namespace + "." + the item's class name + the index path. With plain MenuItem
        ' objects, the third entry under the first top-level menu is "N.FrmX.MenuItem_0_2".
        For Each objMenuItem As MenuItem In objMenuItemCollection
            ' インデックスは、親のインデックス＋"_"＋自分のインデックス
            strIndex = strParentIndex & GetIndex(objMenuItem.Index)

            ' 表示文字列の設定
            strName = strNameSpace & "." & GetName(objMenuItem) & strIndex
            ' The item's current Text is passed as the third argument, and the result replaces the
            ' text before any sub-items are visited.
            objMenuItem.Text = CResource.GetResource(strName, "", objMenuItem.Text)

            ' 自分にさらに項目があれば、再帰呼出し
            If objMenuItem.MenuItems.Count > 0 Then
                SetResourceMenuItems(strNameSpace, strIndex, objMenuItem.MenuItems)
            End If

        Next objMenuItem

    End Sub


    ''' <summary>
    ''' A top-level index 1 gives "_1", and a child at index 3 of that item gives "_1_3" once its
    ''' parent's prefix is joined on.
    ''' </summary>
    Private Shared Function GetIndex(ByVal intIndex As Integer) As String
        '２つ以上の子メニューを持っている場合、そのインデックスは"_"付きなので
        ' ＭｅｎｕＩｔｅｍオブジェクトのインデックスを"_"付き文字列に変換
        Return "_" & intIndex.ToString()

    End Function
    ''' <summary>
    ''' The runtime class name is used, so items of a MenuItem subclass produce keys with that
    ''' subclass name instead of "MenuItem".
    ''' </summary>
    Private Shared Function GetName(ByVal objItem As Object) As String
        'メニューのインスタンス名をコントロールのキーに使用
        Return objItem.GetType.Name

    End Function

    ''' <summary>
    ''' テキストボックスがフォーカスを受け取ったときの動作。セルクリック時に全選択していたら、そのままでは
    ''' 文字列をクリックした時に何故か選択が解除されてしまう挙動となってしまうため、それを回避する
    ''' </summary>
    ''' <param name="objTextBox"></param>
    ''' <remarks></remarks>
    Public Shared Sub TextBox_CellSelect(ByVal objTextBox As TextBox)

        ' Selects the whole text of the box each time this is called. The caller decides when, for
        ' example from a focus or click handler.
        objTextBox.SelectAll()

    End Sub

    ''' <summary>
    ''' ダイアログの表示位置をあらかじめ設定しておく。具体的には、親フォームと同サイズの場合は於いては上と左にオフセットする
    ''' </summary>
    ''' <param name="frmParent"></param>
    ''' <param name="frmDialog"></param>
    ''' <remarks></remarks>
    Public Shared Sub SetFormPosition(ByVal frmParent As Form, ByVal frmDialog As Form)

        ' Size.Equals compares width and height only. A dialog exactly as big as its parent is
        ' placed 6 pixels right and 12 pixels down from it so that it does not cover it exactly;
        ' any other size is centred on the screen. This must run after SetFormStyle, which sets
        ' StartPosition to CenterParent and sets the dialog's size.
        If frmParent.Size.Equals(frmDialog.Size) Then
            frmDialog.StartPosition = FormStartPosition.Manual
            frmDialog.Top = frmParent.Top + 12
            frmDialog.Left = frmParent.Left + 6
        Else
            frmDialog.StartPosition = FormStartPosition.CenterScreen
        End If

    End Sub
    ''' <summary>
    ''' ヘルプ呼び出し
    ''' </summary>
    ''' <param name="objFrm"></param>
    ''' <param name="btnHelpLink">ヘルプリンクラベル</param>
    ''' <param name="objHelpProvider">ヘルププロバイダー</param>
    ''' <remarks></remarks>
    Public Shared Sub SetHelp(ByVal objFrm As Form, ByVal btnHelpLink As LinkLabel, ByVal objHelpProvider As HelpProvider, ByVal strHelpDir As String)
        ' Only the provider's namespace changes, to the bare file name with no folder.
        objHelpProvider.HelpNamespace = HELP_FILE_NAME
    End Sub
    ''' <summary>
    ''' ヘルプ表示
    ''' </summary>
    ''' <param name="objFrm">フォーム</param>
    ''' <param name="objHelpProvider">ヘルププロバイダー</param>
    ''' <remarks></remarks>
    Public Shared Sub DoShowHelp(ByVal objFrm As Form, ByVal objHelpProvider As HelpProvider)

        ' ヘルプキーワードがセットされている場合にのみヘルプ呼び出し
        ' ※ユーザコントロールをキーとして指定
        If objHelpProvider.GetHelpKeyword(objFrm) <> "" Then
            ' The help window gets a shared, unparented control as its parent. The keyword comes from
            ' the HelpProvider entry for the form, and an empty one shows nothing.
            If m_objHelpParent Is Nothing Then
                ' The help parent is created on the first call and reused for the life of the
                ' process.
                m_objHelpParent = New Control()
            End If
            ' The namespace, navigator and keyword all come from the provider's entries for
            ' objFrm, as registered by SetFormStyle and the form's designer.
            System.Windows.Forms.Help.ShowHelp( _
                    m_objHelpParent, _
                    objHelpProvider.HelpNamespace, _
                    objHelpProvider.GetHelpNavigator(objFrm), _
                    objHelpProvider.GetHelpKeyword(objFrm))
        End If

    End Sub

    ''' <summary>
    '''  ドロップダウンリストに表示文字列と実データを設定する
    ''' </summary>
    ''' <param name="target">コンボボックスのコントロール。</param>
    ''' <param name="itemList">表示文字列と実データのリストを格納したリスト</param>
    ''' <remarks></remarks>
    Public Shared Sub SetComboBoxItem( _
            ByVal target As ListControl, _
            ByVal itemList As ArrayList)

        ' Each item in the list must expose public properties named "DisplayMember" and
        ' "ValueMember". Otherwise the list shows the items' ToString and the selected value is
        ' the item itself.
        target.DataSource = itemList
        target.DisplayMember = "DisplayMember"
        target.ValueMember = "ValueMember"
    End Sub


    ''' <summary>
    ''' 原紙サイズデータを単位（0.01mm）からミリ単位に変換して表示する
    ''' </summary>
    ''' <param name="intMicroMilli">用紙サイズ情報（単位：0.01mm ）</param>
    ''' <param name="objMilliNumericBox">ミリ単位用横テキストボックス</param>
    ''' <remarks></remarks>
    Public Shared Sub ToMilliMeter( _
            ByVal intMicroMilli As Integer, _
            ByVal objMilliNumericBox As NumericUpDown)

        ' The conversion goes through CCalc. If it reports failure, the box's Minimum is shown
        ' instead of an undefined value.
        Dim dblMilli As Double = 0


        If Not CCalc.CentMicroMeterToMilliMeter(intMicroMilli, dblMilli) Then
            dblMilli = Convert.ToDouble(objMilliNumericBox.Minimum)
        End If

        ' NumericUpDown.Value throws ArgumentOutOfRangeException outside Minimum..Maximum, so the
        ' converted value is clamped first. With Minimum 10 and Maximum 500, a converted 620 shows
        ' as 500 and a converted 4 shows as 10.
        If Convert.ToDecimal(dblMilli) < objMilliNumericBox.Minimum Then
            objMilliNumericBox.Value = objMilliNumericBox.Minimum

        ElseIf Convert.ToDecimal(dblMilli) > objMilliNumericBox.Maximum Then
            objMilliNumericBox.Value = objMilliNumericBox.Maximum

        Else
            objMilliNumericBox.Value = Convert.ToDecimal(dblMilli)
        End If

    End Sub
    ''' <summary>
    ''' 原紙サイズデータを単位（0.01mm）からインチ単位に変換して表示する
    ''' </summary>
    ''' <param name="intMicroMilli">用紙サイズ情報（単位：0.01mm ）</param>
    ''' <param name="objInchNumericBox">インチ単位用横テキストボックス</param>
    ''' <remarks></remarks>
    Public Shared Sub ToInch( _
            ByVal intMicroMilli As Integer, _
            ByVal objInchNumericBox As NumericUpDown)

        Dim dblInch As Double = 0

        ' A failed conversion falls back to Minimum, and the result is then clamped exactly as in
        ' ToMilliMeter.
        If Not CCalc.CentMicroMeterToInch(intMicroMilli, dblInch) Then
            dblInch = Convert.ToDouble(objInchNumericBox.Minimum)
        End If

        If Convert.ToDecimal(dblInch) < objInchNumericBox.Minimum Then
            objInchNumericBox.Value = objInchNumericBox.Minimum

        ElseIf Convert.ToDecimal(dblInch) > objInchNumericBox.Maximum Then
            objInchNumericBox.Value = objInchNumericBox.Maximum

        Else
            objInchNumericBox.Value = Convert.ToDecimal(dblInch)
        End If


    End Sub
    ''' <summary>
    ''' 原紙サイズデータを単位（0.01mm）から分数表示のインチ単位に変換して表示する
    ''' </summary>
    ''' <param name="intMictoMilli">用紙サイズ情報（単位：0.01mm ）</param>
    ''' <param name="objInchNumericBoxUp">インチ単位用上段テキストボックス</param>
    ''' <param name="objInchNumericBoxDown">インチ単位用下段テキストボックス</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.12.14 桁数オーバーのエラーとならないように最大と最小に依存しない関数から最大と最小に依存する関数に改訂
    ''' </history>
    Public Shared Sub ToInchFraction( _
            ByVal intMictoMilli As Integer, _
            ByVal objInchNumericBoxUp As NumericUpDown, _
            ByVal objInchNumericBoxDown As NumericUpDown)

        ' i and j receive the two parts produced by CCalc.FloatToFraction, with 16 as its second
        ' argument, and fill the upper and lower boxes.
        Dim dblInch As Double = 0

        Dim i As Integer = 0, j As Integer = 0

        ' Failure at either step, the inch conversion or the fraction split, puts both boxes at
        ' their Minimum.
        If Not CCalc.CentMicroMeterToInch(intMictoMilli, dblInch) Then
            i = Convert.ToInt32(objInchNumericBoxUp.Minimum)
            j = Convert.ToInt32(objInchNumericBoxDown.Minimum)
        ElseIf Not CCalc.FloatToFraction(dblInch, 16, i, j) Then
            'インチ変換の後、分数表記へ変換
            i = Convert.ToInt32(objInchNumericBoxUp.Minimum)
            j = Convert.ToInt32(objInchNumericBoxDown.Minimum)
        End If

        ' Each part is clamped on its own against its own box, so a clamped upper part can end up
        ' beside an unclamped lower part.
        If Convert.ToDecimal(i) < objInchNumericBoxUp.Minimum Then
            objInchNumericBoxUp.Value = objInchNumericBoxUp.Minimum

        ElseIf Convert.ToDecimal(i) > objInchNumericBoxUp.Maximum Then
            objInchNumericBoxUp.Value = objInchNumericBoxUp.Maximum

        Else
            objInchNumericBoxUp.Value = Convert.ToDecimal(i)
        End If

        ' Same clamp for the lower box, which avoids the exception NumericUpDown raises on
        ' out-of-range values.
        If Convert.ToDecimal(j) < objInchNumericBoxDown.Minimum Then
            objInchNumericBoxDown.Value = objInchNumericBoxDown.Minimum

        ElseIf Convert.ToDecimal(j) > objInchNumericBoxDown.Maximum Then
            objInchNumericBoxDown.Value = objInchNumericBoxDown.Maximum

        Else
            objInchNumericBoxDown.Value = Convert.ToDecimal(j)
        End If

    End Sub
    ''' <summary>
    ''' ミリ単位用のデータを読み込む
    ''' </summary>
    ''' <param name="objMilliNumericBox">ミリ単位用テキストボックス</param>
    ''' <returns>原紙サイズデータ（単位：0.01mm）</returns>
    ''' <remarks></remarks>
    Public Shared Function FromMilliMeter(ByVal objMilliNumericBox As NumericUpDown) As Integer

        Dim intMicroMilli As Integer = 0

        ' The box's decimal value is converted via Double, and a failed conversion returns 0
        ' rather than a partial result.
        If Not CCalc.MilliMeterToCentMicroMeter( _
                Convert.ToDouble(objMilliNumericBox.Value), intMicroMilli) Then
            intMicroMilli = 0
        End If

        Return intMicroMilli

    End Function
    ''' <summary>
    ''' インチ単位用のデータを読み込む
    ''' </summary>
    ''' <param name="objInchNumericBox">インチ単位用テキストボックス</param>
    ''' <returns>原紙サイズデータ（単位：0.01mm）</returns>
    ''' <remarks></remarks>
    Public Shared Function FromInch(ByVal objInchNumericBox As NumericUpDown) As Integer

        Dim intMicroMilli As Integer = 0

        ' False is passed as CCalc.InchToCentMicroMeter's third argument here. FromInchFraction
        ' passes True for that same argument.
        If Not CCalc.InchToCentMicroMeter( _
                Convert.ToDouble(objInchNumericBox.Value), intMicroMilli, False) Then
            intMicroMilli = 0
        End If

        Return intMicroMilli

    End Function
    ''' <summary>
    ''' 分数インチ単位用のデータを読み込む
    ''' </summary>
    ''' <param name="objInchNumericBoxUp">上段テキストボックス</param>
    ''' <param name="objInchNumericBoxDown">下段テキストボックス</param>
    ''' <returns>原紙サイズデータ（単位：0.01mm）</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2009.12.14 原紙サイズを設定する際に、最大最小を超えないように制御処理を追加（インチ値の制御）
    ''' </history>
    Public Shared Function FromInchFraction( _
            ByVal objInchNumericBoxUp As NumericUpDown, _
            ByVal objInchNumericBoxDown As NumericUpDown, _
            ByVal intInchMaxUp As Integer, _
            ByVal intInchMaxDown As Integer, _
            ByVal intInchMinUp As Integer, _
            ByVal intInchMinDown As Integer, _
            ByVal dblMaxMilli As Double, _
            ByVal dblMinMilli As Double _
            ) As Integer

        Dim dblInch As Double = 0
        Dim intMicroMilli As Integer = 0
        Dim intMaxMicroMeter As Integer = 0
        Dim intMinMicroMeter As Integer = 0
        Dim blnChange As Boolean = False

        ' The upper and lower boxes are read as integers, and 16 is passed along as in
        ' ToInchFraction. A failed conversion gives 0 inches and then goes through the clamp
        ' below.
        If Not CCalc.FractionToFloat( _
            Convert.ToInt32(objInchNumericBoxUp.Value), _
            Convert.ToInt32(objInchNumericBoxDown.Value), _
            16, dblInch) Then
            dblInch = 0.0
        End If

        ' If this conversion fails the value is 0, which is then raised to the minimum if the
        ' minimum is above 0.
        If Not CCalc.InchToCentMicroMeter(dblInch, intMicroMilli, True) Then
            intMicroMilli = 0
        End If

        ' The millimetre limits are converted to the same 0.01 mm units. A failed conversion of
        ' the maximum leaves it at 0, so every positive value is then clamped down to 0.
        If Not CCalc.MilliMeterToCentMicroMeter(dblMaxMilli, intMaxMicroMeter) Then
            intMaxMicroMeter = 0
        End If
        If Not CCalc.MilliMeterToCentMicroMeter(dblMinMilli, intMinMicroMeter) Then
            intMinMicroMeter = 0
        End If

        ' The maximum is tested first, so if the minimum exceeds the maximum, any value above the
        ' maximum is set to the maximum. With limits of 100.00 mm and 432.00 mm, an entry worth
        ' 45000 is returned as 43200.
        If intMicroMilli > intMaxMicroMeter Then
            intMicroMilli = intMaxMicroMeter
            blnChange = True
        ElseIf intMicroMilli < intMinMicroMeter Then
            intMicroMilli = intMinMicroMeter
            blnChange = True
        Else
            blnChange = False
        End If

        ' After clamping, the boxes are rewritten from the clamped value so that the screen
        ' matches what is returned. Unclamped entries are left exactly as typed.
        If blnChange = True Then
            ToInchFraction( _
                            intMicroMilli, _
                            objInchNumericBoxUp, _
                            objInchNumericBoxDown)
        End If


        ' The result is always within the converted limits whenever the limits themselves
        ' converted and the minimum does not exceed the maximum.
        Return intMicroMilli

    End Function
    ''' <summary>
    ''' 数値入力時の不正値チェック、最大値、最小値チェック
    ''' </summary>
    ''' <param name="_Value">入力値</param>
    ''' <param name="_NumericBox">対象NumericUpDown</param>
    ''' <remarks></remarks>
    Public Shared Sub SetNumericData(ByVal _Value As String, ByVal _NumericBox As NumericUpDown)

        ' This calls the private IsNumeric at the end of this class, which wraps Double.TryParse,
        ' not the Visual Basic runtime function. Text such as "abc" or an empty string becomes the
        ' box's Minimum.
        If IsNumeric(_Value) = False Then
            _Value = Convert.ToString(_NumericBox.Minimum)
        End If

        ' The clamp is done on the string before it is assigned. With Minimum 0 and Maximum 100,
        ' "150" becomes "100" and "-3" becomes "0", so the Value setter never throws.
        If Convert.ToDecimal(_Value) < _NumericBox.Minimum Then
            _Value = Convert.ToString(_NumericBox.Minimum)
        End If
        If Convert.ToDecimal(_Value) > _NumericBox.Maximum Then
            _Value = Convert.ToString(_NumericBox.Maximum)
        End If
        _NumericBox.Value = Convert.ToDecimal(_Value)

    End Sub

    ''' <summary>
    ''' リストビューの、ビューモード、複数選択、グリッド表示、リストアイコン、ハイライトの設定
    ''' </summary>
    ''' <param name="lstView">対象のリストビュー</param>
    ''' <param name="objContextMenu">対象のリストビューに割り当てるメニュー</param>
    ''' <param name="objSmallImageList">小アイコンリスト（無ければnothing)</param>
    ''' <param name="blnEnableMultiSelect">複数選択 t:有効 False:無効</param>
    ''' <remarks></remarks>
    Public Shared Sub SetListViewStyle( _
            ByVal lstView As ListView, _
            ByVal objContextMenu As ContextMenu, _
            ByVal objSmallImageList As ImageList, _
            ByVal blnEnableMultiSelect As Boolean _
            )

        '複数選択を許可するか否か
        lstView.View = System.Windows.Forms.View.Details
        ' Details view with full-row selection and visible gridlines. HideSelection set to False
        ' keeps the selected rows highlighted when the list loses focus.
        lstView.MultiSelect = blnEnableMultiSelect

        lstView.GridLines = True
        lstView.CheckBoxes = False

        lstView.HideSelection = False
        lstView.FullRowSelect = True
        lstView.HoverSelection = False
        ' Column headers do not react to clicks, so no header-click sorting is triggered from
        ' them.
        lstView.HeaderStyle = ColumnHeaderStyle.Nonclickable

        ' A Nothing menu or image list leaves whatever the list view already has, rather than
        ' clearing it.
        If objContextMenu IsNot Nothing Then
            lstView.ContextMenu = objContextMenu
        End If
        If objSmallImageList IsNot Nothing Then
            lstView.SmallImageList = objSmallImageList
        End If

        '文字色を他と異なるので、システムカラーに合わせる
        lstView.ForeColor = System.Drawing.SystemColors.WindowText

    End Sub

    ''' <summary>
    '''  UIガイドライン対応（メニュー構成変更） 新メニュー用に改良
    ''' </summary>
    ''' <param name="frm"></param>
    ''' <param name="objMainMenu"></param>
    ''' <remarks></remarks>
    Public Shared Sub SetResourceMenuV4(ByVal frm As Form, ByVal objMainMenu As MenuStrip)
        '０進木を辿りながら、リソースファイル内の対応するキーを取得
        SetResourceMenuItemsV4(frm.GetType().ToString(), "", objMainMenu.Items)
    End Sub
    ''' <summary>
    ''' UIガイドライン対応（メニュー構成変更） 新メニュー用に改良
    ''' </summary>
    ''' <param name="strNameSpace"></param>
    ''' <param name="strParentIndex"></param>
    ''' <param name="objMenuItemCollection"></param>
    ''' <remarks></remarks>
    Private Shared Sub SetResourceMenuItemsV4(ByVal strNameSpace As String, _
                                          ByVal strParentIndex As String, _
                                          ByVal objMenuItemCollection As ToolStripItemCollection)
        Dim strIndex As String
        Dim strName As String = ""

        ' The index comes from the item's position in the collection, so separators and other
        ' non-menu items still use up a number. In File, Separator, Exit, Exit's key ends in "_2".
        For index As Integer = 0 To objMenuItemCollection.Count - 1
            '親のインデックス＋"_"＋自分のインデックス
            strIndex = strParentIndex & GetIndex(index)

            ' The exact runtime class name must be ToolStripMenuItem. Subclasses and other item
            ' types are skipped, along with their drop-downs.
            If (objMenuItemCollection(index).GetType.Name = "ToolStripMenuItem") Then
                '表示文字列の設定
                strName = strNameSpace & ".MenuItem" & strIndex
                ' Unlike SetResourceMenuItems, the key always uses the literal "MenuItem" whatever
                ' the item class is, so both menu styles share one key form such as
                ' "N.FrmX.MenuItem_0_2".
                objMenuItemCollection(index).Text = CResource.GetResource(strName, "", objMenuItemCollection(index).Text)

                '自分にさらに項目があれば、再帰呼出し
                SetResourceMenuItemsV4(strNameSpace, strIndex, DirectCast(objMenuItemCollection(index), ToolStripMenuItem).DropDownItems)
            End If

        Next
    End Sub
    ''' <summary>
    ''' フォントのフォント名をデフォルトフォント名に変更する
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub ChangeFontNameToDefaultFontName(ByRef fnt As Drawing.Font)
        With fnt
            ' The caller's variable is replaced, because the parameter is ByRef, with a new Font
            ' using Control.DefaultFont's family. It keeps the old Size and Style, treats the size
            ' as points whatever unit the old font used, and passes 128 as the character set.
            fnt = New Drawing.Font(Control.DefaultFont.Name, _
                                         .Size, .Style, Drawing.GraphicsUnit.Point, Convert.ToByte(128))
        End With
    End Sub

    ''' <summary>
    ''' 数値入力チェック
    ''' </summary>
    ''' <param name="sCheck"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean

        Dim dNum As Double = 0

        ' Double.TryParse with the current culture decides what counts as numeric, so the decimal
        ' separator follows the user's locale.
        If Double.TryParse(sCheck, dNum) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Named by width_height in pixels, matching the pairs assigned in SetFormStyle.
    ''' </summary>
    Public Enum FormSizeType
        Size_760_550
        Size_600_440
        Size_480_360
        Size_400_240
        Size_400_180
        Size_800_600
        Size_600_490
        ''' <summary>
        ''' This value has no case in SetFormStyle, so forms using it keep their current size.
        ''' </summary>
        Size_600_700
    End Enum

End Class
End Namespace
