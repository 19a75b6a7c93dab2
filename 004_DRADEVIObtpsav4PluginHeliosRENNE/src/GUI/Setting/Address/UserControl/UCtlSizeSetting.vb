' Edits one length in one of three units: a millimetre spinner, a decimal-inch spinner, or a
' whole-inch spinner paired with a sixteenths spinner. Internally the length is an integer
' CentMicroMeter value. InitControl must run first: it picks the unit, takes millimetre limits
' from the numeric type and resource key, derives inch and fraction limits from them, configures
' the spinners and appends the range to the caller's text. SetData loads a millimetre string into
' the visible spinner with change events detached. GetGUI reads that spinner back as millimetres,
' GetData, GetValue and GetText build strings from it, and user edits raise DataChanged.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.UserComponentExtension

Namespace GUI.Setting.Address.UserControl

    Partial Public Class UCtlSizeSetting
        Inherits System.Windows.Forms.UserControl

#Region "Enum/Const/Event"


#End Region

        Public Sub New()
            MyBase.New()

            InitializeComponent()

        End Sub

        ''' <summary>
        ''' Raised with this control as sender through the ValueChanged handlers that
        ''' AddHandlerProcess attaches; SetData detaches them while it writes, so loading a value is
        ''' not reported.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object)

#Region "Properties"

        ''' <summary>
        ''' ラベルのテキスト設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property UnitText() As String
            Get
                ' InitControl overwrites this label with a unit resource, and GetText appends the
                ' label's current text to the summary.
                Return Me.lblUnit.Text
            End Get
            Set(ByVal value As String)
                Me.lblUnit.Text = value
            End Set
        End Property

#End Region

#Region "MicroMeter Pub Function,Sub"

        ''' <summary>
        ''' 設定されている値をコントロールに設定する
        ''' </summary>
        ''' <param name="strMilli">表示したいサイズをミリ単位文字列に直したもの</param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal strMilli As String)
            ' Holds the CentMicroMeter value; it stays 0 when the string does not parse or the
            ' conversion returns False, so bad input displays as zero, or as the inch minimum
            ' after clamping.
            Dim intValue As Integer = 0

            ' Handlers must be off before any spinner is written, or the write would raise
            ' DataChanged as if the user had edited; AddHandlerProcess at the end restores them.
            RemoveHandlerProcess()

            '有効な数字かどうか
            If IsNumeric(strMilli) Then
                If CCalc.MilliMeterToCentMicroMeter(Convert.ToDouble(strMilli), intValue) = False Then
                    intValue = 0
                End If
            Else
                intValue = 0
            End If

            Select Case myUnitType
                Case CEnumDefine.UnitType.Milli

                    CFormUtility.ToMilliMeter(intValue, numMetric)


                Case CEnumDefine.UnitType.Inch

                    ' Only the Inch branch clamps: myMinInch/myMaxInch are turned back into
                    ' CentMicroMeter and the value is pinned between them, so an input of 0
                    ' becomes the inch minimum. The Milli and InchFraction branches pass the value
                    ' to CFormUtility unclamped.
                    Dim intMaxMicroMeter As Integer = 0
                    Dim intMinMicroMeter As Integer = 0

                    CCalc.InchToCentMicroMeter(myMaxInch, intMaxMicroMeter, False)
                    CCalc.InchToCentMicroMeter(myMinInch, intMinMicroMeter, False)
                    If intValue < intMinMicroMeter Then
                        intValue = intMinMicroMeter
                    ElseIf intValue > intMaxMicroMeter Then
                        intValue = intMaxMicroMeter
                    End If

                    CFormUtility.ToInch(intValue, numInch)

                Case CEnumDefine.UnitType.InchFraction

                    CFormUtility.ToInchFraction(intValue, numInchFractionUp, numInchFractionDown)

                ' For an unrecognised unit no spinner is written, but the handlers are still
                ' reattached below.
                Case Else
            End Select
            AddHandlerProcess()

        End Sub

        ''' <summary>
        ''' GUI上の値を取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetGUI() As Double
            ' Only the spinner pair of the current unit is read. An unrecognised unit leaves
            ' intValue at 0, so the result is 0.0.
            Dim intValue As Integer = 0
            Dim dblValue As Double = 0

            Select Case myUnitType
                Case CEnumDefine.UnitType.Milli

                    intValue = CFormUtility.FromMilliMeter(numMetric)

                Case CEnumDefine.UnitType.Inch

                    intValue = CFormUtility.FromInch(numInch)

                Case CEnumDefine.UnitType.InchFraction

                    ' The fraction reader also gets the fraction and millimetre limits computed in
                    ' InitControl, so those must be set before this is called.
                    intValue = CFormUtility.FromInchFraction(numInchFractionUp, numInchFractionDown, _
                                                             myMaxInchFractionUp, myMaxInchFractionDown, myMinInchFractionUp, myMinInchFractionDown, myMaxMilli, myMinMilli)

                Case Else
            End Select
            ' Whatever the display unit, the result is converted back to millimetres, so callers
            ' always get a millimetre Double.
            CCalc.CentMicroMeterToMilliMeter(intValue, dblValue)

            Return dblValue

        End Function

#End Region

#Region "Milli Pub Function,Sub"


        ''' <summary>
        ''' データを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetData() As String

            ' Formats the millimetre Double with the current culture, so a value read here can be
            ' fed back to SetData in the same unit.
            Return GetGUI.ToString

        End Function

        ''' <summary>
        ''' セットされた個別値とGUI上の値を繋げたものをValueListにして返す<br/>
        ''' 現在このUserControlにはGetDataByValueListはない
        ''' タブページ全体でValueListを作る関数は存在するため<br/>
        ''' 個別には利用不可
        ''' </summary>
        ''' <param name="_Value">設定値</param>
        ''' <returns>ValueList</returns>
        ''' <remarks></remarks>
        Public Function CreateValueList(ByVal _Value As String) As String

            ' Returns its argument unchanged; the Frame control's CreateValueList is the one that
            ' filters values.
            Return _Value

        End Function

        ''' <summary>
        ''' ValueListを返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetValue() As String

            ' Yields the same string as GetData.
            Return CreateValueList(GetGUI.ToString)

        End Function

        ''' <summary>
        ''' サマリ表示する文字列を返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetText() As String

            ' The summary is item name, a colon, the visible spinner's text, then unit text. Milli
            ' and Inch append the label.
            Select Case Me.myUnitType
                Case CEnumDefine.UnitType.Milli
                    Return Me.myItemName & ":" & Convert.ToString(Me.numMetric.ValueText) & Me.lblUnit.Text

                Case CEnumDefine.UnitType.Inch
                    Return Me.myItemName & ":" & Convert.ToString(Me.numInch.ValueText) & Me.lblUnit.Text

                Case CEnumDefine.UnitType.InchFraction
                    'インチは区切らないようにしているとのMTG結果であり変更可能性あり
                    If Me.numInchFractionDown.Value = Decimal.Zero Then
                        ' Fraction cases, traced: Up=3, Down=0 gives "name:3" plus myUnit. Up=0,
                        ' Down=5 gives "name:5" plus label plus myUnit. Up=1, Down=8 gives "name:1
                        ' 8" plus label plus myUnit. The label carries the fraction unit resource,
                        ' and myUnit carries the inch unit.
                        Return Me.myItemName & ":" & Convert.ToString(Me.numInchFractionUp.ValueText) & Me.myUnit
                    ElseIf Me.numInchFractionUp.Value = Decimal.Zero Then
                        Return Me.myItemName & ":" & Convert.ToString(Me.numInchFractionDown.ValueText) & Me.lblUnit.Text & Me.myUnit
                    Else
                        Return Me.myItemName & ":" & Convert.ToString(Me.numInchFractionUp.ValueText) & " " & Convert.ToString(Me.numInchFractionDown.ValueText) & Me.lblUnit.Text & Me.myUnit
                    End If

                Case Else
            End Select

            ' Reached only for an unrecognised unit type.
            Return ""

        End Function

#End Region

#Region "Init Controls"

        ''' <summary>
        ''' Must be called before SetData or GetGUI, since the unit and every limit are set here.
        ''' strAreaText is ByRef and receives the range text. IsA4Device only changes the X maximum.
        ''' </summary>
        Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal strResource As String, ByVal enmUnitType As CEnumDefine.UnitType, ByRef strAreaText As String, ByVal enmNumericType As CEnumDefine.NumericType, Optional ByVal IsA4Device As Boolean = False)

            Me.myUnitType = enmUnitType

            ' Millimetre limits come from the numeric type. X is keyed on the resource name, and
            ' the other types on the unit. A combination matched by no case leaves
            ' myMaxMilli/myMinMilli at their earlier values, which are 0 on a fresh control.
            Select Case enmNumericType
                Case CEnumDefine.NumericType.X
                    If enmUnitType = CEnumDefine.UnitType.InchFraction Then
                        Me.myMinMilli = 50.8   '2 inch
                    Else
                        Select Case strResource
                            Case "PaperFeedDimensionX"
                                Me.myMinMilli = 30  'default
                            Case "PaperFeedDimensionY"
                                Me.myMinMilli = 30  'default
                        End Select
                    End If

                    ' The X maximum depends only on the resource key and the A4 flag, not on the
                    ' unit. Any other key leaves the maximum unset.
                    Select Case strResource
                        Case "PaperFeedDimensionX"
                            If IsA4Device Then
                                '幅A4長A3
                                Me.myMaxMilli = 215.9   '8.5 inch
                            Else
                                Me.myMaxMilli = 297   '11.7 inch
                            End If

                        Case "PaperFeedDimensionY"
                            If IsA4Device Then
                                '幅A4長A3
                                Me.myMaxMilli = 355.6   '14.0 inch
                            Else
                                Me.myMaxMilli = 432   '17 inch
                            End If

                    End Select

                    '*************************************
                Case CEnumDefine.NumericType.Height
                    ' Height, like StartWidth below, uses a different pair of limits for each
                    ' unit, so switching units changes the allowed range.
                    Select Case enmUnitType
                        Case CEnumDefine.UnitType.Milli
                            Me.myMaxMilli = 50.0
                            Me.myMinMilli = 0.1

                        Case CEnumDefine.UnitType.Inch
                            Me.myMaxMilli = 50.8
                            Me.myMinMilli = 0.025

                        Case CEnumDefine.UnitType.InchFraction
                            Me.myMaxMilli = 50.8
                            Me.myMinMilli = 1.587

                    End Select

                Case CEnumDefine.NumericType.Width
                    ' Width has a 30.0 mm maximum for every unit; only the minimum varies.
                    Me.myMaxMilli = 30.0
                    Select Case enmUnitType
                        Case CEnumDefine.UnitType.Milli
                            Me.myMinMilli = 0.1

                        Case CEnumDefine.UnitType.Inch
                            Me.myMinMilli = 0.025

                        Case CEnumDefine.UnitType.InchFraction
                            Me.myMinMilli = 1.587

                    End Select

                Case CEnumDefine.NumericType.StartWidth
                    Select Case enmUnitType
                        Case CEnumDefine.UnitType.Milli
                            Me.myMaxMilli = 50.0
                            Me.myMinMilli = 0.1
                        Case CEnumDefine.UnitType.Inch
                            Me.myMaxMilli = 49.9872
                            Me.myMinMilli = 0.025
                        Case CEnumDefine.UnitType.InchFraction
                            Me.myMaxMilli = 49.9872
                            Me.myMinMilli = 1.587
                    End Select

            End Select

            'ミリ単位をインチとインチフラクション単位には変換しておく
            Dim intMaxMicroMeter As Integer = 0
            Dim intMinMicroMeter As Integer = 0

            ' All three ranges are derived whatever the unit. SetData's Inch clamp and the range
            ' text read the inch and fraction results.
            CCalc.MilliMeterToCentMicroMeter(Me.myMaxMilli, intMaxMicroMeter)
            CCalc.MilliMeterToCentMicroMeter(Me.myMinMilli, intMinMicroMeter)
            Me.GetRangeForInch(intMaxMicroMeter, intMinMicroMeter, _
                                    Me.myMaxInch, Me.myMinInch)
            Me.GetRangeForInchFraction(intMaxMicroMeter, intMinMicroMeter, _
                                        Me.myMaxInchFractionUp, Me.myMaxInchFractionDown, Me.myMinInchFractionUp, Me.myMinInchFractionDown)

            'ミリ単位:位置準備
            Me.numMetric.Maximum = Convert.ToDecimal(Me.myMaxMilli)
            ' The millimetre spinner steps by 0.1 within the millimetre limits, shown to one
            ' decimal.
            Me.numMetric.Minimum = Convert.ToDecimal(Me.myMinMilli)
            Me.numMetric.Top = 0
            Me.numMetric.Left = 0
            Me.numMetric.DecimalPlaces = 1
            Me.numMetric.Increment = Convert.ToDecimal(0.1)

            'インチ単位:位置準備
            Me.numInch.Maximum = Convert.ToDecimal(Me.myMaxInch)
            ' The inch spinner shows four decimals and steps by 0.0001. Its limits are the
            ' three-decimal values from GetRangeForInch.
            Me.numInch.Minimum = Convert.ToDecimal(Me.myMinInch)
            Me.numInch.Top = 0
            Me.numInch.Left = 0
            Me.numInch.DecimalPlaces = 4
            Me.numInch.Increment = Convert.ToDecimal(0.0001)

            'インチフラクション:インチ:位置準備
            Me.numInchFractionUp.Maximum = Convert.ToDecimal(Me.myMaxInchFractionUp)
            ' The whole-inch part is an integer spinner bounded by the whole-inch parts of the
            ' fraction limits.
            Me.numInchFractionUp.Minimum = Convert.ToDecimal(Me.myMinInchFractionUp)
            Me.numInchFractionUp.Top = 0
            Me.numInchFractionUp.Left = 0
            Me.numInchFractionUp.DecimalPlaces = 0
            Me.numInchFractionUp.Increment = Convert.ToDecimal(1)

            'インチフラクション:フラクション:位置準備
            Me.numInchFractionDown.Maximum = Convert.ToDecimal(15)
            'flactionは1/16、2/16...15/16を取る
            Me.numInchFractionDown.Minimum = Decimal.Zero '0
            ' The sixteenths spinner sits on the same row, 4 pixels right of the whole-inch
            ' spinner, and takes 0 to 15.
            Me.numInchFractionDown.Top = Me.numInchFractionUp.Top
            Me.numInchFractionDown.Left = Me.numInchFractionUp.Left + Me.numInchFractionUp.Width + 4
            Me.numInchFractionDown.DecimalPlaces = 0

            'タイトル設定
            Me.myItemName = CResource.GetResource(strResource, "", "")

            'サイズ単位表示設定
            Select Case myUnitType
                ' Exactly one spinner set is made visible, and GetGUI reads the same one.
                Case CEnumDefine.UnitType.Milli
                    Me.lblUnit.Text = CResource.GetResource("Unit_SizeSetting_Metric", "", "")    '"mm"
                    Me.myUnit = Me.lblUnit.Text
                    Me.numMetric.Visible = True
                    Me.numInch.Visible = False
                    Me.numInchFractionUp.Visible = False
                    Me.numInchFractionDown.Visible = False

                Case CEnumDefine.UnitType.Inch
                    Me.lblUnit.Text = CResource.GetResource("Unit_SizeSetting_Inch", "", "")   '"inch"
                    Me.myUnit = Me.lblUnit.Text
                    Me.numInch.Visible = True
                    Me.numMetric.Visible = False
                    Me.numInchFractionUp.Visible = False
                    Me.numInchFractionDown.Visible = False

                Case CEnumDefine.UnitType.InchFraction
                    Me.lblUnit.Text = CResource.GetResource("Unit_SizeSetting_InchFraction", "", "")

                    ' In fraction mode, the label shows the fraction unit resource while myUnit
                    ' keeps the inch unit for GetText's suffix.
                    Me.myUnit = CResource.GetResource("Unit_SizeSetting_Inch", "", "")

                    Me.numInchFractionUp.Visible = True
                    Me.numInchFractionDown.Visible = True
                    Me.numInch.Visible = False
                    Me.numMetric.Visible = False

            End Select

            '範囲表示設定
            If strAreaText IsNot Nothing Then
                ' Runs only when strAreaText is not Nothing. An empty string still gets a leading
                ' space and the formatted range appended.
                Dim strFormat As String
                ' The resource is used as a format string, with the minimum as argument 0 and the
                ' maximum as argument 1.
                strFormat = CResource.GetResource("Useful_ValueArea", "", "")

                Select Case Me.myUnitType
                    Case CEnumDefine.UnitType.Milli
                        strAreaText &= " " & String.Format(strFormat, _
                                                        Convert.ToString(Me.myMinMilli), _
                                                        Convert.ToString(Me.myMaxMilli))
                    Case CEnumDefine.UnitType.Inch
                        strAreaText &= " " & String.Format(strFormat, _
                                                            Convert.ToString(Me.myMinInch), _
                                                            Convert.ToString(Me.myMaxInch))
                    Case CEnumDefine.UnitType.InchFraction
                        Dim strInchFractionMin As String = ""
                        ' Zero parts are left out of fraction bounds: Up=1, Down=3 gives "1 3/16";
                        ' Up=0, Down=3 gives "3/16"; Up=2, Down=0 gives "2 " with a trailing
                        ' space.
                        If Me.myMinInchFractionUp <> 0 Then
                            strInchFractionMin = Convert.ToString(Me.myMinInchFractionUp) & " "
                        End If
                        If Me.myMinInchFractionDown <> 0 Then
                            strInchFractionMin &= Convert.ToString(Me.myMinInchFractionDown) & "/16"
                        End If
                        Dim strInchFractionMax As String = ""
                        If Me.myMaxInchFractionUp <> 0 Then
                            strInchFractionMax = Convert.ToString(Me.myMaxInchFractionUp) & " "
                        End If
                        If Me.myMaxInchFractionDown <> 0 Then
                            strInchFractionMax &= Convert.ToString(Me.myMaxInchFractionDown) & "/16"
                        End If
                        strAreaText &= " " & String.Format(strFormat, _
                                                                strInchFractionMin, _
                                                                strInchFractionMax)
                End Select
            End If

        End Sub

#End Region

#Region "Inch Pub Function,Sub"


        ''' <summary>
        ''' 指定された範囲をインチに変換する関数
        ''' </summary>
        ''' <param name="intMicroMeterMax">最大値のCentMicroMeter</param>
        ''' <param name="intMicroMeterMin">最小値のCentMicroMeter</param>
        ''' <param name="dblMaxInch">最大値のインチ</param>
        ''' <param name="dblMinInch">最小値のインチ</param>
        ''' <remarks></remarks>
        Private Sub GetRangeForInch(ByVal intMicroMeterMax As Integer, ByVal intMicroMeterMin As Integer, _
                                    ByRef dblMaxInch As Double, ByRef dblMinInch As Double)

            Dim dblMaxInchNomal As Double = 0
            Dim dblMinInchNomal As Double = 0

            ' The factor is 1000, so both inch limits are cut to three decimals.
            Dim dbl1000 As Double = (10 ^ CDbl(3))

            CCalc.CentMicroMeterToInch(intMicroMeterMax, dblMaxInchNomal)
            CCalc.CentMicroMeterToInch(intMicroMeterMin, dblMinInchNomal)

            'Max　(1.02136  →  1.021)
            dblMaxInch = Convert.ToDecimal(Math.Truncate(dblMaxInchNomal * dbl1000) / dbl1000)
            'Min (0.00264  →  0.003)
            If Math.Truncate(dblMinInchNomal * dbl1000) / dbl1000 = dblMinInchNomal Then
                dblMinInch = Convert.ToDecimal(dblMinInchNomal)
            Else
                dblMinInch = Convert.ToDecimal(Math.Truncate(dblMinInchNomal * dbl1000 + 1) / dbl1000)
            End If

        End Sub


#End Region

#Region "InchFraction Pub Function,Sub"

        ''' <summary>
        ''' 指定された範囲をインチフラクションに変換する関数
        ''' </summary>
        ''' <param name="intMicroMeterMax">最大値のCentMicroMeter</param>
        ''' <param name="intMicroMeterMin">最小値のCentMicroMeter</param>
        ''' <param name="intMaxInchFractionUp">最大値のインチフラクション、インチ部分</param>
        ''' <param name="intMaxInchFractionDown">最大値のインチフラクション、フラクション部分</param>
        ''' <param name="intMinInchFractionUp">最小値のインチフラクション、インチ部分</param>
        ''' <param name="intMinInchFractionDown">最小値のインチフラクション、フラクション部分</param>
        ''' <remarks></remarks>
        Private Sub GetRangeForInchFraction(ByVal intMicroMeterMax As Integer, ByVal intMicroMeterMin As Integer, _
                                    ByRef intMaxInchFractionUp As Integer, ByRef intMaxInchFractionDown As Integer, _
                                    ByRef intMinInchFractionUp As Integer, ByRef intMinInchFractionDown As Integer)

            Dim dblMaxInch As Double = 0
            Dim dblMinInch As Double = 0

            CCalc.CentMicroMeterToInch(intMicroMeterMax, dblMaxInch)
            CCalc.CentMicroMeterToInch(intMicroMeterMin, dblMinInch)
            ' The denominator 16 matches the sixteenths that numInchFractionDown offers. Each
            ' limit is split into a whole-inch part (Up) and a sixteenths part (Down).
            CCalc.FloatToFraction(dblMaxInch, 16, intMaxInchFractionUp, intMaxInchFractionDown)
            CCalc.FloatToFraction(dblMinInch, 16, intMinInchFractionUp, intMinInchFractionDown)

        End Sub


#End Region

#Region "Milli Private Function,Sub"

        Private Sub numInch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
            Me.ChangedInchValue()
        End Sub

        Private Sub numInchFraction_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
            Me.ChangedFractionInchValue()
        End Sub

        Private Sub numMetric_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
            Me.ChangedMetricValue()
        End Sub
        ''' <summary>
        ''' The ValueChanged handlers are attached only through AddHandlerProcess. Both fraction
        ''' spinners share numInchFraction_ValueChanged.
        ''' </summary>
        Private Sub numInch_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.ChangedInchValue()
        End Sub

        Private Sub numInchFraction_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.ChangedFractionInchValue()
        End Sub

        Private Sub numMetric_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            Me.ChangedMetricValue()
        End Sub

        ''' <summary>
        ''' インチ値が変更され効いた時オブジェクトにイベントを通知する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ChangedInchValue()
            ' All three Changed methods raise the same event, so a listener cannot tell which unit
            ' changed and should re-read through GetGUI or GetData.
            RaiseEvent DataChanged(Me)

        End Sub

        ''' <summary>
        ''' インチ＿フラクション値が変更され効いた時オブジェクトにイベントを通知する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ChangedFractionInchValue()
            RaiseEvent DataChanged(Me)

        End Sub

        ''' <summary>
        ''' ミリ値が変更され効いた時オブジェクトにイベントを通知する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ChangedMetricValue()
            RaiseEvent DataChanged(Me)

        End Sub

        ''' <summary>
        ''' Detaching a handler that is not attached does nothing in VB, so this is harmless on the
        ''' first SetData.
        ''' </summary>
        Private Sub RemoveHandlerProcess()

            RemoveHandler Me.numMetric.ValueChanged, AddressOf Me.numMetric_ValueChanged

            RemoveHandler Me.numInch.ValueChanged, AddressOf Me.numInch_ValueChanged

            RemoveHandler Me.numInchFractionUp.ValueChanged, AddressOf Me.numInchFraction_ValueChanged
            RemoveHandler Me.numInchFractionDown.ValueChanged, AddressOf Me.numInchFraction_ValueChanged

        End Sub

        ''' <summary>
        ''' Each call adds one subscription per spinner. It is paired with RemoveHandlerProcess in
        ''' SetData so that repeated SetData calls do not stack handlers and raise DataChanged more
        ''' than once per change.
        ''' </summary>
        Private Sub AddHandlerProcess()

            AddHandler Me.numMetric.ValueChanged, AddressOf Me.numMetric_ValueChanged

            AddHandler Me.numInch.ValueChanged, AddressOf Me.numInch_ValueChanged

            AddHandler Me.numInchFractionUp.ValueChanged, AddressOf Me.numInchFraction_ValueChanged
            AddHandler Me.numInchFractionDown.ValueChanged, AddressOf Me.numInchFraction_ValueChanged

        End Sub

        ''' <summary>
        ''' 数値かどうか返します。
        ''' </summary>
        ''' <param name="sCheck"></param>
        ''' <returns>True:数値</returns>
        ''' <remarks></remarks>
        Private Function IsNumeric(ByVal sCheck As String) As Boolean

            ' This class's IsNumeric hides the VB runtime function inside the class:
            ' Double.TryParse with the current culture, False for Nothing or an empty string.
            Dim d As Double = 0

            Return Double.TryParse(sCheck, d)

        End Function

#End Region

#Region "My"

        ''' <summary>
        ''' The unit is set by InitControl. It selects the visible spinner and the branch in
        ''' SetData, GetGUI, GetText and the range text.
        ''' </summary>
        Private myUnitType As CEnumDefine.UnitType
        Private myItemName As String

        ''' <summary>
        ''' Limits in millimetres. The spinner, inch and fraction limits are all derived from these
        ''' two.
        ''' </summary>
        Private myMaxMilli As Double
        Private myMinMilli As Double

        ''' <summary>
        ''' Inch limits cut to three decimals by GetRangeForInch: the maximum rounded down, the
        ''' minimum rounded up.
        ''' </summary>
        Private myMaxInch As Double
        Private myMinInch As Double

        ''' <summary>
        ''' Fraction limits as whole inches (Up) and sixteenths (Down).
        ''' </summary>
        Private myMaxInchFractionUp As Integer
        Private myMaxInchFractionDown As Integer
        Private myMinInchFractionUp As Integer
        Private myMinInchFractionDown As Integer

        ''' <summary>
        ''' Unit text appended by GetText in fraction mode: the inch resource, unlike the label.
        ''' </summary>
        Private myUnit As String

#End Region


    End Class


End Namespace
