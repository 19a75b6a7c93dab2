' Checks the print-limit entries of a batch setting screen and applies them to track users.
' SetControls must run first: it binds three combo/checkbox pairs for total, color and
' black-and-white, and it derives each pair's upper bound from the track setting definitions.
' Varidator and SetLimitSetting both use those bounds. Varidator checks only the checked fields
' and returns a message key. Before calling UpdateLimitSettingTrack for each user, the caller sets
' SettingValueTotal/Color/Bw, CalculationMethod, SettingOffToOn and IsMonochrom.
' UpdateLimitSettingTrack then computes each new limit, clamped to one through the bound.
' UpdateCounterClearSettingTrack marks entry users for a counter clear.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.NumberFormat
' Counterpart of plugin 004's CResultCounterLimitSetting: the track members this plugin calls, on V751 data
' (which keeps a limit as its Limit text and has no limit/counter edit flags).
Namespace GUI.Setting.Authentication
    ''' <summary>
    ''' バッチ設定用のカウンター上限を設定を行う為のクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CResultCounterLimitSetting
        '-------------------------------------------------------------------------------
        ' 変数の定義
        '-------------------------------------------------------------------------------
#Region "変数定義"
        ''' <summary>
        ''' Upper bounds for the three limits, filled by SetControls through GetMax. They stay 0
        ''' until then, and both Varidator and SetLimitSetting rely on them.
        ''' </summary>
        Private myLimitMaxTotal As Integer         '--- LimitMaxトータル
        Private myLimitMaxColor As Integer         '--- LimitMax
        Private myLimitMaxBw As Integer            '--- LimitMax
        ''' <summary>
        ''' The combo/check pairs bound by SetControls. Varidator reads the text and check state of
        ''' each pair, so it needs SetControls to have run first.
        ''' </summary>
        Private myComboTotal As ComboBox           '--- Comboボックス
        Private myComboColor As ComboBox           '--- Comboボックス
        Private myComboBw As ComboBox              '--- Comboボックス
        Private myCheckTotal As CheckBox           '--- Checkボックス
        Private myCheckColor As CheckBox           '--- Checkボックス
        Private myCheckBw As CheckBox              '--- Checkボックス
        ''' <summary>
        ''' Written only when Varidator fails. A later passing call does not reset it, so it can
        ''' still hold an earlier failure position; read it only after a non-empty result.
        ''' </summary>
        Private myErrorPosition As ErrorPositionType = ErrorPositionType.NoError    '--- エラー位置
        Private myTarget As TargetType = TargetType.AllItem     '--- 設定対象
        Private myCalculationMethod As CalculationMethodType = CalculationMethodType.AddCounterValue    '--- 加算方式
        ''' <summary>
        ''' A value of zero or less, including this -1 start value, makes UpdateLimitSettingTrack
        ''' skip that category. The category's limit text and on flag are left as they were.
        ''' </summary>
        Private mySettingValueTotal As Integer = -1
        Private mySettingValueColor As Integer = -1
        Private mySettingValueBw As Integer = -1
        ''' <summary>
        ''' This alone does not switch a limit on: UpdateLimitSettingTrack also requires that the
        ''' user currently has none of the three limits on.
        ''' </summary>
        Private mySettingOffToOn As Boolean = False ' True:ジョブ履歴による上限設定の自動更新中,値クエリーにて選択された値を設定する  False:それ以外の時
        Private myDataCount As Integer              '--- 選択されたアイテムの数
        Private mySelectedItemCount As Integer
        Private myTotalSettingItemCount As Integer  '--- トータル設定可能アイテムの数
        Private myColorSettingItemCount As Integer  '--- カラー設定可能アイテムの数
        Private myBwSettingItemCount As Integer     '--- 白黒設定可能アイテムの数
        '同一種別での加算の場合を計算するのに対象機種がモノクロ機かどうか保持
#End Region

        '-------------------------------------------------------------------------------
        ' プロパティの定義
        '-------------------------------------------------------------------------------
#Region "プロパティ定義"
        ''' <summary>
        ''' モノクロ機かをセットする。
        ''' </summary>
        ''' <remarks></remarks>
        Public WriteOnly Property IsMonochrom() As Boolean
            Set(value As Boolean)
                myIsMonochrom = value
            End Set
        End Property
        ''' <summary>
        ''' Passed to TrackCounter.TotalCounter when reading the total counter. It defaults to False
        ''' and can only be set, so the caller assigns IsMonochrom before UpdateLimitSettingTrack.
        ''' </summary>
        Private myIsMonochrom As Boolean
        ''' <summary>
        ''' 発生したエラー位置を取得する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property ErrorPosition() As ErrorPositionType
            Get
                Return myErrorPosition
            End Get
        End Property

        ''' <summary>
        ''' 処理対象を取得・設定する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Target() As TargetType
            Get
                Return myTarget
            End Get
            Set(ByVal value As TargetType)
                myTarget = value
            End Set
        End Property
        ''' <summary>
        ''' 加算方式を取得・設定する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CalculationMethod() As CalculationMethodType
            Get
                Return myCalculationMethod
            End Get
            Set(ByVal value As CalculationMethodType)
                myCalculationMethod = value
            End Set
        End Property
        ''' <summary>
        ''' Amount SetLimitSetting adds for the total limit. Only values above 0 are applied; the
        ''' color and black-and-white properties below work the same way.
        ''' </summary>
        Public Property SettingValueTotal() As Integer
            Get
                Return mySettingValueTotal
            End Get
            Set(ByVal value As Integer)
                mySettingValueTotal = value
            End Set
        End Property
        Public Property SettingValueColor() As Integer
            Get
                Return mySettingValueColor
            End Get
            Set(ByVal value As Integer)
                mySettingValueColor = value
            End Set
        End Property
        Public Property SettingValueBw() As Integer
            Get
                Return mySettingValueBw
            End Get
            Set(ByVal value As Integer)
                mySettingValueBw = value
            End Set
        End Property
        ''' <summary>
        ''' 加算または設定方式でのOFF状態からON状態への設定かを取得・設定する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SettingOffToOn() As Boolean
            Get
                Return mySettingOffToOn
            End Get
            Set(ByVal value As Boolean)
                mySettingOffToOn = value
            End Set
        End Property
        ''' <summary>
        ''' 選択されたアイテムの数を取得・設定する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DataCount() As Integer
            Get
                Return myDataCount
            End Get
            Set(ByVal value As Integer)
                myDataCount = value
            End Set
        End Property
        Public Property SelectedItemCount() As Integer
            Get
                Return mySelectedItemCount
            End Get
            Set(ByVal value As Integer)
                mySelectedItemCount = value
            End Set
        End Property
        ''' <summary>
        ''' 設定トータル対象アイテムの数を取得・設定する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TotalSettingItemCount() As Integer
            Get
                Return myTotalSettingItemCount
            End Get
            Set(ByVal value As Integer)
                myTotalSettingItemCount = value
            End Set
        End Property
        ''' <summary>
        ''' 設定カラー対象アイテムの数を取得・設定する
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColorSettingItemCount() As Integer
            Get
                Return myColorSettingItemCount
            End Get
            Set(ByVal value As Integer)
                myColorSettingItemCount = value
            End Set
        End Property
        Public Property BwSettingItemCount() As Integer
            Get
                Return myBwSettingItemCount
            End Get
            Set(ByVal value As Integer)
                myBwSettingItemCount = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' 各オブジェクトの初期化（追跡設定時）
        ''' </summary>
        ''' <param name="objComboTotal"></param>
        ''' <param name="objCheckTotal"></param>
        ''' <param name="objLabelTotal"></param>
        ''' <param name="objComboColor"></param>
        ''' <param name="objCheckColor"></param>
        ''' <param name="objLabelColor"></param>
        ''' <param name="objComboBw"></param>
        ''' <param name="objCheckBw"></param>
        ''' <param name="objLabelbw"></param>
        ''' <param name="objTrackSetting"></param>
        ''' <remarks></remarks>
        Public Sub SetControls(ByVal objComboTotal As ComboBox _
                               , ByVal objCheckTotal As CheckBox _
                               , ByVal objLabelTotal As Label _
                               , ByVal objComboColor As ComboBox _
                               , ByVal objCheckColor As CheckBox _
                               , ByVal objLabelColor As Label _
                               , ByVal objComboBw As ComboBox _
                               , ByVal objCheckBw As CheckBox _
                               , ByVal objLabelbw As Label _
                               , ByVal objTrackSetting As Define.Objects.Auth.CTrackSetting)
            ' The controls are kept for Varidator to read later. Here they only receive label text
            ' and MaxLength.
            myComboTotal = objComboTotal
            myComboColor = objComboColor
            myComboBw = objComboBw
            myCheckTotal = objCheckTotal
            myCheckColor = objCheckColor
            myCheckBw = objCheckBw
            '最大値取得
            myLimitMaxTotal = GetMax(objTrackSetting.TotalPrint.Limit)
            ' Each bound comes from the define item's Max or, failing that, its MaxLength. For
            ' example, a Limit with no numeric Max and a MaxLength of 5 gives 99999.
            myLimitMaxColor = GetMax(objTrackSetting.ColorPrint.Limit)
            myLimitMaxBw = GetMax(objTrackSetting.BwPrint.Limit)
            '（1-XXX）表記取得
            objLabelTotal.Text = "(1-" & myLimitMaxTotal.ToString & ")"
            ' The label shows the range that VaridatorItem enforces, for example "(1-99999)".
            objLabelColor.Text = "(1-" & myLimitMaxColor.ToString & ")"
            objLabelbw.Text = "(1-" & myLimitMaxBw.ToString & ")"
            ' MaxLength on the combo limits typing to the defined digit count. VaridatorItem
            ' separately checks length against the digits of the bound, which is shorter when Max
            ' is set, e.g. Max 150 allows three digits.
            objComboTotal.MaxLength = Convert.ToInt32(objTrackSetting.TotalPrint.Limit.MaxLength)
            objComboColor.MaxLength = Convert.ToInt32(objTrackSetting.ColorPrint.Limit.MaxLength)
            objComboBw.MaxLength = Convert.ToInt32(objTrackSetting.BwPrint.Limit.MaxLength)
        End Sub
        ''' <summary>
        ''' MAX値を数値に変換して返す
        ''' </summary>
        ''' <param name="objDefineItem">変換パラメータ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetMax(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem) As Integer
            ' Uses this class's own IsNumeric, which is Double.TryParse. A MaxLength of n yields n
            ' nines, e.g. 4 gives 9999. With neither value numeric the bound is 0, and every entry
            ' then fails the range check in VaridatorItem.
            If IsNumeric(objDefineItem.Max) Then
                ' Max値が設定されている場合
                Return Convert.ToInt32(objDefineItem.Max)
            ElseIf IsNumeric(objDefineItem.MaxLength) Then
                ' Max値がない場合、MaxLengthから最大入力値を求める
                Return Convert.ToInt32("".PadLeft(Convert.ToInt32(objDefineItem.MaxLength), "9"c))
            Else
                Return 0
            End If
        End Function
        ''' <summary>
        ''' 入力された値のＶＡＲＩデーター
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Varidator() As String
            ' Returns a message key rather than display text, and "" when every checked field
            ' passes. Fields are checked Total, then Color, then Bw, and the first failure stops
            ' the rest, so ErrorPosition names only that field.
            Dim strMessage As String = ""
            '------------------------------------------------
            ' Checkを確認する
            ' トータル/カラー/白黒のいずれかはチェックオン
            '------------------------------------------------
            If Not IsChecked(myCheckTotal) AndAlso Not IsChecked(myCheckColor) AndAlso Not IsChecked(myCheckBw) Then
                ' The none-checked case is reported as TotalChecked. ColorChecked and BwChecked
                ' are not assigned anywhere in this class.
                myErrorPosition = ErrorPositionType.TotalChecked
                Return "Message_NoChecked"
            Else
                '------------------------------------------------
                ' Totalが選択されていればTotalをチェック
                ' Totalの入力確認
                '------------------------------------------------
                strMessage = VaridatorItem(myComboTotal, myCheckTotal, myLimitMaxTotal)
                If strMessage <> "" Then
                    myErrorPosition = ErrorPositionType.TotalLimit
                    Return strMessage
                End If
                '------------------------------------------------
                ' Colorが選択されていればColorをチェック
                ' Colorの入力確認
                '------------------------------------------------
                strMessage = VaridatorItem(myComboColor, myCheckColor, myLimitMaxColor)
                If strMessage <> "" Then
                    myErrorPosition = ErrorPositionType.ColorLimit
                    Return strMessage
                End If
                '------------------------------------------------
                ' Bwが選択されていればBwをチェック
                ' Bwの入力確認
                '------------------------------------------------
                strMessage = VaridatorItem(myComboBw, myCheckBw, myLimitMaxBw)
                If strMessage <> "" Then
                    myErrorPosition = ErrorPositionType.BwLimit
                    Return strMessage
                End If
            End If
            ' Reached only after all three items returned "", so the result here is empty.
            Return strMessage
        End Function
        ''' <summary>
        ''' メニューが選択されているかを返す
        ''' </summary>
        ''' <param name="objCheckBox"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function IsChecked(ByVal objCheckBox As CheckBox) As Boolean
            ' Only CheckState.Checked counts. An Indeterminate box is treated as unchecked, so its
            ' field is not validated and does not satisfy the at-least-one-checked rule.
            If objCheckBox.CheckState = CheckState.Checked Then
                Return True
            End If
            Return False
        End Function
        ''' <summary>
        ''' 各項目のValidatorをかける
        ''' </summary>
        ''' <param name="objCombo"></param>
        ''' <param name="objCheck"></param>
        ''' <returns></returns>
        ''' <remarks>0以下の値が入力された時にこの処理に来ることは想定されていない(退避ロジック)なので入力制限してほしい</remarks>
        Private Function VaridatorItem(ByVal objCombo As ComboBox _
                              , ByVal objCheck As CheckBox _
                              , ByVal intLimitMax As Integer) As String
            ' An unchecked field is not validated at all and returns "", whatever its text.
            If IsChecked(objCheck) Then
                ' The order of these tests matters. The minus test runs before the length test, so
                ' "-5" gets the minus message. The length test runs before the integer conversion, so a
                ' long digit string is rejected without converting it. With a maximum of 99999,
                ' "123456" fails on length (6 > 5) and "99999" passes.
                If Not IsNumeric(objCombo.Text) Then
                    Return "Message_NoNumeric"
                ElseIf objCombo.Text.IndexOf("-") >= 0 Then
                    Return "Message_CannotInputMinus"
                ElseIf objCombo.Text.Length > intLimitMax.ToString.Length Then
                    Return "Message_Limit_Over"
                Else
                    ' Limit値の範囲を超えるかをチェック
                    Dim intValue As Integer = 0
                    ' Integer.TryParse catches text that Double.TryParse accepted but that is not
                    ' a whole number, such as "1.5" or "1e3". Both are short enough to pass the
                    ' length test.
                    If Not Integer.TryParse(objCombo.Text, intValue) Then
                        Return "Message_NoNumeric"
                    End If
                    ' The accepted range is 1 to the bound, inclusive. With a bound of 150, "150"
                    ' passes, while "151" and "0" pass the length test but fail here.
                    If intValue > intLimitMax Or intValue < 1 Then
                        Return "Message_Limit_Over"
                    End If
                End If
            End If
            Return ""
        End Function
        ''' <summary>
        ''' 上限設定用のプロパティセット(追跡ユーザー)
        ''' </summary>
        ''' <param name="objTrackInfo">追跡ユーザー</param>
        ''' <remarks></remarks>
        Public Sub UpdateLimitSettingTrack(ByVal objTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo _
                                           , ByVal objColorManage As DataObjectV751.Device.UserAuth.Parameter.CUserAndTrack)
            ' Only entry track users are updated; any other row returns with nothing changed.
            If Not objTrackInfo.IsEntry() Then
                Return
            End If
            Dim totalLimitResetflg, colorLimitResetflg, bwLimitResetflg As Boolean
            totalLimitResetflg = False
            colorLimitResetflg = False
            bwLimitResetflg = False

            ' Computed once before any category is touched, so switching the total limit on below
            ' does not change the outcome for color and black-and-white of the same user. It is
            ' True only in an off-to-on run when this user has all three limits off.
            Dim blnCurrentFirstOffToOn As Boolean = mySettingOffToOn And Not (objTrackInfo.TrackSetting.TotalPrint.IsLimitOn Or objTrackInfo.TrackSetting.ColorPrint.IsLimitOn Or objTrackInfo.TrackSetting.BwPrint.IsLimitOn) '- 現在のユーザーがバッチ設定による上限設定ＯＦＦ→ＯＮへの設定を行った初めてのユーザーかを判定する

            ' The on flags are copied into locals so SetLimitSetting can change them by reference;
            ' all three are written back together at the end.
            Dim blnTotalLimitOn As Boolean = objTrackInfo.TrackSetting.TotalPrint.IsLimitOn
            Dim blnColorLimitOn As Boolean = objTrackInfo.TrackSetting.ColorPrint.IsLimitOn
            Dim blnBwLimitOn As Boolean = objTrackInfo.TrackSetting.BwPrint.IsLimitOn
            ' トータル
            If mySettingValueTotal > 0 Then
                ' The current limit text is read with Val, so text without a leading number counts
                ' as 0. The limit text itself is passed by reference and replaced when
                ' SetLimitSetting applies a new value.
                totalLimitResetflg = SetLimitSetting(blnTotalLimitOn _
                                                    , objTrackInfo.TrackSetting.TotalPrint.Limit _
                                                    , mySettingValueTotal _
                                                    , CInt(Val(objTrackInfo.TrackSetting.TotalPrint.Limit)) _
                                                    , System.Convert.ToInt32(objTrackInfo.TrackCounter.TotalCounter(myIsMonochrom)) _
                                                    , myLimitMaxTotal _
                                                    , blnCurrentFirstOffToOn)
            End If
            If mySettingValueColor > 0 Then
                ' The color and black-and-white counters are read with objColorManage, while the
                ' total counter is read with IsMonochrom.
                colorLimitResetflg = SetLimitSetting(blnColorLimitOn _
                                                  , objTrackInfo.TrackSetting.ColorPrint.Limit _
                                                  , mySettingValueColor _
                                                  , CInt(Val(objTrackInfo.TrackSetting.ColorPrint.Limit)) _
                                                  , Convert.ToInt32(objTrackInfo.TrackCounter.ColorCounter(objColorManage)) _
                                                  , myLimitMaxColor _
                                                  , blnCurrentFirstOffToOn)
            End If
            If mySettingValueBw > 0 Then
                bwLimitResetflg = SetLimitSetting(blnBwLimitOn _
                                                  , objTrackInfo.TrackSetting.BwPrint.Limit _
                                                  , mySettingValueBw _
                                                  , CInt(Val(objTrackInfo.TrackSetting.BwPrint.Limit)) _
                                                  , System.Convert.ToInt32(objTrackInfo.TrackCounter.BwCounter(objColorManage)) _
                                                  , myLimitMaxBw _
                                                  , blnCurrentFirstOffToOn)
            End If

            ' A skipped category, or one left off, gets back its original flag unchanged; only a
            ' category switched on by SetLimitSetting changes here.
            objTrackInfo.TrackSetting.TotalPrint.IsLimitOn = blnTotalLimitOn
            objTrackInfo.TrackSetting.ColorPrint.IsLimitOn = blnColorLimitOn
            objTrackInfo.TrackSetting.BwPrint.IsLimitOn = blnBwLimitOn

        End Sub


        ''' <summary>
        ''' 上限設定の際に、各プロパティをセット
        ''' </summary>
        ''' <param name="blnLimitOn">上限設定のON/OFF</param>
        ''' <param name="strLimit">上限値を保持しているプロパティの値(VALUE)</param>
        ''' <param name="intSettingValue">設定する値</param>
        ''' <param name="intOriginalLimitValue">上限を設定する対象のユーザーがオリジナルで保持している上限値</param>
        ''' <param name="intOriginalCounterValue">上限を設定する対象のユーザーが保持しているカウンター値</param>
        ''' <param name="intMaxLimitValue">パスワードポリシーにて設定されているユーザー上限最大値</param>
        ''' <param name="blnSettingOffToOn">OFF→ONへの設定を行う一人目のユーザーか</param>
        ''' <remarks></remarks>
        Private Function SetLimitSetting(ByRef blnLimitOn As Boolean _
                                          , ByRef strLimit As String _
                                          , ByVal intSettingValue As Integer _
                                          , ByVal intOriginalLimitValue As Integer _
                                          , ByVal intOriginalCounterValue As Integer _
                                          , ByVal intMaxLimitValue As Integer _
                                          , ByVal blnSettingOffToOn As Boolean) As Boolean
            ' Starts at 0, so if myCalculationMethod matches neither case, the clamp below turns
            ' the result into 1.
            Dim intCalculationResult As Integer = 0
            Dim blnIsReset As Boolean = False
            Select Case myCalculationMethod
                ' Example: a counter of 120 plus a setting of 50 gives a new limit of 170.
                Case CalculationMethodType.AddCounterValue
                    '--- 加算（カウンター値）の場合
                    '--- 更新後の上限を計算
                    intCalculationResult = intOriginalCounterValue + intSettingValue
                ' Example: an existing limit of 300 plus a setting of 50 gives 350, regardless of
                ' the counter.
                Case CalculationMethodType.AddOriginalLimitValue
                    '--- 加算（上限）の場合
                    '--- 更新後の上限を計算
                    intCalculationResult = intOriginalLimitValue + intSettingValue
            End Select
            '--- 更新後の上限が最大上限を超える場合は、最大上限値を設定する
            If intCalculationResult > intMaxLimitValue Then
                ' The result is clamped to 1 through the bound: with a bound of 99999, 99990 plus
                ' 50 becomes 99999. The upper test runs first, so a bound of 0 from GetMax yields
                ' 0 rather than 1.
                intCalculationResult = intMaxLimitValue
            ElseIf intCalculationResult < 1 Then
                intCalculationResult = 1
            End If
            '- 加算または設定の判定フラグがOFF→ONである場合は、元のデータの状態に依存しない
            If blnLimitOn Then
                '-- 元のフラグがONである(加算時)
                strLimit = intCalculationResult.ToString
                ' A limit that was already on is always overwritten and reported as reset.
                blnIsReset = True
            Else
                '- 元のフラグがOFF
                If blnSettingOffToOn Then
                    ' 現在のユーザーが加算または設定の判定フラグがOFF→ONに移行する一人目のユーザーであった場合
                    blnLimitOn = True
                    ' An off limit is switched on only in the first off-to-on case computed by
                    ' UpdateLimitSettingTrack. Otherwise it stays off, its text is untouched, and
                    ' False is returned.
                    strLimit = intCalculationResult.ToString
                    blnIsReset = True
                End If
            End If
            Return blnIsReset
        End Function
        ''' <summary>
        ''' カウンタークリア設定用のプロパティセット(追跡ユーザー)。
        ''' Entry追跡ユーザーしか更新できないことに注意！！
        ''' </summary>
        ''' <param name="objTrackInfo">更新対象の追跡ユーザー</param>
        ''' <remarks></remarks>
        Public Sub UpdateCounterClearSettingTrack(ByVal objTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo)
            ' Non-Entry items are left untouched, and no counter clear is requested for them.
            If Not objTrackInfo.IsEntry() Then
                Return
            End If

            ' Requests the clear.
            objTrackInfo.IsExecuteCounterClear = True
        End Sub
        ''' <summary>
        ''' 文字列が数値に変換できるか判定する
        ''' </summary>
        ''' <param name="sCheck">判定する文字列</param>
        ''' <returns>True：数値 False：数値でない</returns>
        ''' <remarks></remarks>
        Private Function IsNumeric(ByVal sCheck As String) As Boolean
            ' Because it is declared in this class, calls to IsNumeric here bind to it rather than
            ' to the Visual Basic runtime function. Double.TryParse with its default style accepts
            ' signs, decimals, exponents, surrounding spaces and thousands separators in the
            ' current culture, and returns False for Nothing.
            Dim dbl As Double = 0
            Return Double.TryParse(sCheck, dbl)
        End Function

        '-------------------------------------------------------------------------------
        ' 列挙子の定義
        '-------------------------------------------------------------------------------
#Region "列挙子定義"
        ''' <summary>
        ''' エラー発生位置
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum ErrorPositionType As Integer
            NoError           '--- エラーなし 
            TotalChecked      '--- トータルチェックエラー
            ColorChecked      '--- カラーチェックエラー
            BwChecked         '--- 白黒チェックエラー
            ''' <summary>
            ''' Varidator sets the Limit value of the first checked field whose text fails
            ''' VaridatorItem.
            ''' </summary>
            TotalLimit        '--- トータルLIMITエラー
            ColorLimit        '--- カラーLIMITエラー
            BwLimit           '--- 白黒LIMITエラー
        End Enum
        ''' <summary>
        ''' 設定対象
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum TargetType As Integer
            SelectedItem      '--- 選択されている行
            AllItem           '--- 全ての行
        End Enum

        ''' <summary>
        ''' 加算方式
        ''' </summary>
        ''' <remarks></remarks>
        Public Enum CalculationMethodType As Integer
            ''' <summary>
            ''' The default method: SetLimitSetting adds the setting value to the user's counter.
            ''' </summary>
            AddCounterValue   '--- 加算（カウンター値）
            ''' <summary>
            ''' SetLimitSetting adds the setting value to the user's current limit instead.
            ''' </summary>
            AddOriginalLimitValue    '--- 加算（上限）
        End Enum
#End Region
    End Class
End Namespace
