' A size entry control that holds one value, passed in and out as millimetre text, and shows it in
' the editor that matches the unit type: a metric box, an inch box, or a pair of boxes for whole
' inches and sixteenths. InitControl must run first. It picks millimetre limits from the numeric
' type and resource name, derives the inch and sixteenths limits from them, sets up the editors
' and labels, and fixes myUnitType, which SetData, GetGUI and GetText all branch on. SetData
' converts incoming millimetres through the integer micro unit into the visible editor, and GetGUI
' converts the visible editor back the same way. Edits surface as the DataChanged event, which
' SetData keeps quiet while it writes.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Setting.Address.UserControl
Public Class UCtlSizeSetting

    '-----------------------------------------------------------------------

#Region " カスタムイベント宣言 "

    ''' <summary>
    ''' Raised with this control as sender whenever the KeyUp or ValueChanged handlers below run;
    ''' values written by SetData do not raise it.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object)

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' This sets only the label text; GetText appends it, and for inch fractions it also appends
    ''' myUnit.
    ''' </summary>
    Public Property UnitText() As String
        Get
            Return lblUnit.Text
        End Get
        Set(ByVal Value As String)
            lblUnit.Text = Value
        End Set
    End Property

#End Region

#Region " メソッド "

    ''' <summary>
    ''' Text that does not parse as a Double, or that the micro conversion rejects, is shown as 0.
    ''' The ValueChanged handlers are detached first and reattached at the end, so writing the
    ''' editors raises no DataChanged. RemoveHandler on a handler not yet attached does nothing, and
    ''' the remove-then-add pair never stacks subscriptions across repeated calls.
    ''' </summary>
    Public Sub SetData(ByVal strMilli As String)
        Dim intMicro As Integer = 0

        '値変更ﾊﾝﾄﾞﾗの削除
        Call RemoveHandlerProcess()

        If IsNumeric(strMilli) = True Then
            If CCalc.MilliMeterToCentMicroMeter(Convert.ToDouble(strMilli), intMicro) = False Then
                intMicro = 0
            End If
        Else
            intMicro = 0
        End If

        ' Only the inch branch clamps here, to the inch limits set by InitControl; the metric and
        ' fraction branches hand the micro value to CFormUtility unchanged.
        Select Case myUnitType
            Case UnitType.Metric

                CFormUtility.ToMilliMeter(intMicro, numMetric)

            Case UnitType.Inch

                ' The inch limits are turned back into micro units so they can be compared with
                ' the incoming value.
                Dim intMaxMicro As Integer = 0
                Dim intMinMicro As Integer = 0

                CCalc.InchToCentMicroMeter(myMaxInch, intMaxMicro, False)
                CCalc.InchToCentMicroMeter(myMinInch, intMinMicro, False)

                '最小より小さい場合
                If intMicro < intMinMicro Then
                    intMicro = intMinMicro
                ElseIf intMicro > intMaxMicro Then  '最大より大きい場合
                    intMicro = intMaxMicro
                End If

                CFormUtility.ToInch(intMicro, numInch)

            Case UnitType.InchFraction

                CFormUtility.ToInchFraction(intMicro, numInchFractionUp, numInchFractionDown)

        End Select

        '値変更ﾊﾝﾄﾞﾗの追加
        Call AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' Reads the editor that matches myUnitType into the integer micro unit and converts that to
    ''' millimetres. An unrecognised unit type leaves the micro value at 0, so 0.0 is returned. The
    ''' fraction path also passes every fraction and millimetre limit from InitControl.
    ''' </summary>
    Public Function GetGUI() As Double
        Dim dblTemp As Double = 0.0
        Dim intMicro As Integer = 0

        Select Case myUnitType
            Case UnitType.Metric

                intMicro = CFormUtility.FromMilliMeter(numMetric)

            Case UnitType.Inch

                intMicro = CFormUtility.FromInch(numInch)

            Case UnitType.InchFraction

                intMicro = CFormUtility.FromInchFraction(numInchFractionUp, numInchFractionDown, _
                                                         myMaxInchFractionUp, myMaxInchFractionDown, _
                                                         myMinInchFractionUp, myMinInchFractionDown, _
                                                         myMaxMilli, myMinMilli)

        End Select

        CCalc.CentMicroMeterToMilliMeter(intMicro, dblTemp)

        Return dblTemp
    End Function

    ''' <summary>
    ''' GetData and GetValue give the same text, because CreateValueList returns its argument
    ''' unchanged; Double.ToString uses the current culture.
    ''' </summary>
    Public Function GetData() As String
        Return GetGUI.ToString
    End Function

    Public Function CreateValueList(ByVal _Value As String) As String
        Return _Value
    End Function

    Public Function GetValue() As String
        Return CreateValueList(GetGUI.ToString)
    End Function

    ''' <summary>
    ''' Builds item name, colon, shown editor text and unit. For fractions, zero sixteenths shows
    ''' whole inches with only the inch unit, so both parts zero shows the whole-inch 0. Zero whole
    ''' inches shows the sixteenths with the fraction label and then the inch unit. Otherwise both
    ''' parts are joined by a space.
    ''' </summary>
    Public Function GetText() As String
        Select Case myUnitType
            Case UnitType.Metric
                Return myItemName & ":" & Convert.ToString(numMetric.ValueText) & lblUnit.Text

            Case UnitType.Inch
                Return myItemName & ":" & Convert.ToString(numInch.ValueText) & lblUnit.Text

            Case UnitType.InchFraction
                If numInchFractionDown.Value = Decimal.Zero Then
                    Return myItemName & ":" & Convert.ToString(numInchFractionUp.ValueText) & myUnit
                ElseIf numInchFractionUp.Value = Decimal.Zero Then
                    Return myItemName & ":" & Convert.ToString(numInchFractionDown.ValueText) & lblUnit.Text & myUnit
                Else
                    Return myItemName & ":" & Convert.ToString(numInchFractionUp.ValueText) & " " & Convert.ToString(numInchFractionDown.ValueText) & lblUnit.Text & myUnit
                End If
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Margin sets the minimum to 50.8 for inch fractions, and otherwise to 30 only for the two
    ''' paper-feed resources; the maximum comes from those resources and IsA4Device. Any other
    ''' Margin resource leaves a limit as it already is. Adjustment uses a maximum of 30 for every
    ''' unit, and the other types set both limits per unit.
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal strResource As String, ByVal enmUnitType As UnitType _
                           , ByRef strAreaText As String, ByVal enmNumericType As NumericType _
                           , Optional ByVal IsA4Device As Boolean = False)

        myUnitType = enmUnitType

        '数値タイプによる設定
        Select Case enmNumericType
            Case NumericType.Margin
                '最小、最大、増分
                If enmUnitType = UnitType.InchFraction Then
                    myMinMilli = 50.8
                Else
                    'Min値
                    Select Case strResource
                        Case "PaperFeedDimensionX"
                            myMinMilli = 30
                        Case "PaperFeedDimensionY"
                            myMinMilli = 30
                    End Select
                End If
                'Max値
                Select Case strResource
                    Case "PaperFeedDimensionX"
                        If IsA4Device = True Then
                            myMaxMilli = 215.9
                        Else
                            myMaxMilli = 297
                        End If
                    Case "PaperFeedDimensionY"
                        If IsA4Device = True Then
                            myMaxMilli = 355.6
                        Else
                            myMaxMilli = 432
                        End If
                End Select

            Case NumericType.Resolution
                '解像度の場合
                Select Case enmUnitType
                    Case UnitType.Metric
                        myMaxMilli = 50
                        myMinMilli = 0.1
                    Case UnitType.Inch
                        myMaxMilli = 50.8
                        myMinMilli = 0.025
                    Case UnitType.InchFraction
                        myMaxMilli = 50.8
                        myMinMilli = 1.587
                End Select

            Case NumericType.Adjustment
                'デフォルト設定
                myMaxMilli = 30
                '増分
                Select Case enmUnitType
                    Case UnitType.Metric
                        myMinMilli = 0.1
                    Case UnitType.Inch
                        myMinMilli = 0.025
                    Case UnitType.InchFraction
                        myMinMilli = 1.587
                End Select

            Case NumericType.Document
                '最小、最大、増分
                Select Case enmUnitType
                    Case UnitType.Metric
                        myMaxMilli = 50
                        myMinMilli = 0.1
                    Case UnitType.Inch
                        myMaxMilli = 49.9872
                        myMinMilli = 0.025
                    Case UnitType.InchFraction
                        myMaxMilli = 49.9872
                        myMinMilli = 1.587
                End Select

        End Select

        'MM単位での範囲をMicro単位に変換
        Dim intMaxMicro As Integer = 0
        Dim intMinMicro As Integer = 0
        ' These micro limits are the single source for both the inch range and the sixteenths
        ' range, so all three editors describe the same span.
        CCalc.MilliMeterToCentMicroMeter(myMaxMilli, intMaxMicro)
        CCalc.MilliMeterToCentMicroMeter(myMinMilli, intMinMicro)
        'Micro単位での範囲を他単位での範囲に変換(Up)
        GetRangeForInch(intMaxMicro, intMinMicro, myMaxInch, myMinInch)
        'Micro単位での範囲を他単位での範囲に変換(Down)
        GetRangeForInchFraction(intMaxMicro, intMinMicro, myMaxInchFractionUp, myMaxInchFractionDown, myMinInchFractionUp, myMinInchFractionDown)

        'Milliコントロールの初期設定
        Me.numMetric.Maximum = Convert.ToDecimal(myMaxMilli)
        Me.numMetric.Minimum = Convert.ToDecimal(myMinMilli)
        Me.numMetric.Top = 0
        Me.numMetric.Left = 0
        Me.numMetric.DecimalPlaces = 1
        Me.numMetric.Increment = Convert.ToDecimal(0.1)
        'Inchコントロールの初期設定
        Me.numInch.Maximum = Convert.ToDecimal(myMaxInch)
        Me.numInch.Minimum = Convert.ToDecimal(myMinInch)
        Me.numInch.Top = 0
        Me.numInch.Left = 0
        ' Four decimals with a 0.0001 step is finer than the thousandths to which GetRangeForInch
        ' rounds the inch limits.
        Me.numInch.DecimalPlaces = 4
        Me.numInch.Increment = Convert.ToDecimal(0.0001)
        'Fraction_Upコントロールの初期設定
        Me.numInchFractionUp.Maximum = Convert.ToDecimal(myMaxInchFractionUp)
        Me.numInchFractionUp.Minimum = Convert.ToDecimal(myMinInchFractionUp)
        Me.numInchFractionUp.Top = 0
        Me.numInchFractionUp.Left = 0
        Me.numInchFractionUp.DecimalPlaces = 0
        Me.numInchFractionUp.Increment = Convert.ToDecimal(1)
        'Fraction_Downコントロールの初期設定
        Me.numInchFractionDown.Maximum = 15
        ' The sixteenths editor runs from 0 to 15, matching denominator 16 in
        ' GetRangeForInchFraction and the "/16" range text.
        Me.numInchFractionDown.Minimum = 0
        Me.numInchFractionDown.Top = Me.numInchFractionUp.Top
        ' Sits on the same row, 4 pixels right of the whole-inch editor.
        Me.numInchFractionDown.Left = Me.numInchFractionUp.Left + Me.numInchFractionUp.Width + 4
        Me.numInchFractionDown.DecimalPlaces = 0

        ' The item name from the resource prefixes every GetText result.
        myItemName = CResource.GetResource(strResource, "", "")

        'UnitTypeにより表示を制御する
        Select Case myUnitType
            Case UnitType.Metric
                lblUnit.Text = CResource.GetResource("Unit_SizeSetting_Metric", "", "")
                myUnit = lblUnit.Text
                Me.numMetric.Visible = True
                Me.numInch.Visible = False
                Me.numInchFractionUp.Visible = False
                Me.numInchFractionDown.Visible = False

            Case UnitType.Inch
                lblUnit.Text = CResource.GetResource("Unit_SizeSetting_Inch", "", "")
                myUnit = lblUnit.Text
                Me.numInch.Visible = True
                Me.numMetric.Visible = False
                Me.numInchFractionUp.Visible = False
                Me.numInchFractionDown.Visible = False

            Case UnitType.InchFraction
                lblUnit.Text = CResource.GetResource("Unit_SizeSetting_InchFraction", "", "")
                ' The label shows the fraction unit while myUnit keeps the inch unit, so GetText
                ' can append both.
                myUnit = CResource.GetResource("Unit_SizeSetting_Inch", "", "")
                Me.numInchFractionUp.Visible = True
                Me.numInchFractionDown.Visible = True
                Me.numInch.Visible = False
                Me.numMetric.Visible = False

        End Select

        ' strAreaText comes in ByRef. Nothing skips the range text; otherwise the localized range
        ' pattern is appended after a space, with the minimum as argument 0 and the maximum as
        ' argument 1.
        If strAreaText Is Nothing Then
            Exit Sub
        End If
        Dim strValueArea As String = CResource.GetResource("Useful_ValueArea", "", "")

        'UnitTypeにより表示を制御する
        Select Case myUnitType
            Case UnitType.Metric
                strAreaText &= " " & String.Format(strValueArea, Convert.ToString(myMinMilli), Convert.ToString(myMaxMilli))
            Case UnitType.Inch
                strAreaText &= " " & String.Format(strValueArea, Convert.ToString(myMinInch), Convert.ToString(myMaxInch))
            Case UnitType.InchFraction
                ' Zero parts are left out. A minimum of 0 whole and 2 sixteenths reads "2/16", 3
                ' whole with 0 sixteenths reads "3 " with a trailing space, and both zero give an
                ' empty string.
                Dim strMin As String = ""
                If myMinInchFractionUp <> 0 Then strMin = Convert.ToString(myMinInchFractionUp) & " "
                If myMinInchFractionDown <> 0 Then strMin &= Convert.ToString(myMinInchFractionDown) & "/16"
                Dim strMax As String = ""
                If myMaxInchFractionUp <> 0 Then strMax = Convert.ToString(myMaxInchFractionUp) & " "
                If myMaxInchFractionDown <> 0 Then strMax &= Convert.ToString(myMaxInchFractionDown) & "/16"
                strAreaText &= " " & String.Format(strValueArea, strMin, strMax)
        End Select

    End Sub

    ''' <summary>
    ''' Converts the micro-unit limits to inches kept to three decimals. The maximum is cut down,
    ''' for example 50 mm (1.9685 in) becomes 1.968. A minimum that is not an exact thousandth is cut
    ''' and then raised by 0.001, for example 0.025 mm (0.000984 in) becomes 0.001.
    ''' </summary>
    Private Sub GetRangeForInch(ByVal intMicroMeterMax As Integer, ByVal intMicroMeterMin As Integer, ByRef dblMaxInch As Double, ByRef dblMinInch As Double)
        Dim dblValueMax As Double = 0.0
        Dim dblValueMin As Double = 0.0

        '小数点4位以下切り捨て
        Dim dblMag As Double = Math.Pow(10, Convert.ToDouble(3))

        CCalc.CentMicroMeterToInch(intMicroMeterMax, dblValueMax)
        CCalc.CentMicroMeterToInch(intMicroMeterMin, dblValueMin)

        '最大値：小数点3位以下切り捨て
        dblMaxInch = Convert.ToDecimal(Math.Truncate(dblValueMax * dblMag) / dblMag)
        '最小値：小数点3位以下切り上げ(ただし割り切れるとき2位以下に0がつづく)
        If Math.Truncate(dblValueMin * dblMag) / dblMag = dblValueMin Then
            dblMinInch = Convert.ToDecimal(dblValueMin)
        Else
            ' For example, 0.1 mm is about 0.003937 in; 3.937 + 1 truncates to 4, giving 0.004, so
            ' the inch minimum never drops below the millimetre minimum.
            dblMinInch = Convert.ToDecimal(Math.Truncate(dblValueMin * dblMag + 1) / dblMag)
        End If
    End Sub

    ''' <summary>
    ''' Both limits are converted to inches, then FloatToFraction splits each with denominator 16
    ''' into whole inches and sixteenths. These outputs bound numInchFractionUp and are passed to
    ''' FromInchFraction by GetGUI.
    ''' </summary>
    Private Sub GetRangeForInchFraction(ByVal intMicroMeterMax As Integer, ByVal intMicroMeterMin As Integer, ByRef intMaxInchFractionUp As Integer, ByRef intMaxInchFractionDown As Integer, ByRef intMinInchFractionUp As Integer, ByRef intMinInchFractionDown As Integer)
        Dim dblValueMax As Double = 0.0
        Dim dblValueMin As Double = 0.0

        CCalc.CentMicroMeterToInch(intMicroMeterMax, dblValueMax)
        CCalc.CentMicroMeterToInch(intMicroMeterMin, dblValueMin)

        CCalc.FloatToFraction(dblValueMax, 16, intMaxInchFractionUp, intMaxInchFractionDown)
        CCalc.FloatToFraction(dblValueMin, 16, intMinInchFractionUp, intMinInchFractionDown)
    End Sub

#End Region

#Region " イベント "

    ''' <summary>
    ''' Every KeyUp and ValueChanged handler ends in the same DataChanged raise, and the two
    ''' fraction editors share one ValueChanged handler.
    ''' </summary>
    Private Sub numInch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Call ChangedInchValue()
    End Sub

    Private Sub numInchFraction_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Call ChangedFractionInchValue()
    End Sub

    Private Sub numMetric_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Call ChangedMetricValue()
    End Sub

    Private Sub numInch_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call ChangedInchValue()
    End Sub

    Private Sub numInchFraction_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call ChangedFractionInchValue()
    End Sub

    Private Sub numMetric_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call ChangedMetricValue()
    End Sub

    ''' <summary>
    ''' The three Changed methods are identical, so a listener cannot tell from the event which unit
    ''' was edited.
    ''' </summary>
    Private Sub ChangedInchValue()
        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub ChangedFractionInchValue()
        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub ChangedMetricValue()
        RaiseEvent DataChanged(Me)
    End Sub

    ''' <summary>
    ''' This must match AddHandlerProcess one for one, so SetData leaves exactly one subscription
    ''' per editor.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        RemoveHandler numMetric.ValueChanged, AddressOf numMetric_ValueChanged
        RemoveHandler numInch.ValueChanged, AddressOf numInch_ValueChanged
        RemoveHandler numInchFractionUp.ValueChanged, AddressOf numInchFraction_ValueChanged
        RemoveHandler numInchFractionDown.ValueChanged, AddressOf numInchFraction_ValueChanged

    End Sub

    Private Sub AddHandlerProcess()
        AddHandler numMetric.ValueChanged, AddressOf numMetric_ValueChanged
        AddHandler numInch.ValueChanged, AddressOf numInch_ValueChanged
        AddHandler numInchFractionUp.ValueChanged, AddressOf numInchFraction_ValueChanged
        AddHandler numInchFractionDown.ValueChanged, AddressOf numInchFraction_ValueChanged
    End Sub

    ''' <summary>
    ''' Replaces the VB IsNumeric inside this class. Double.TryParse uses the current culture and
    ''' returns False for Nothing or empty text.
    ''' </summary>
    Private Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim dblWork As Double = 0.0
        Return Double.TryParse(sCheck, dblWork)
    End Function

#End Region

#Region " メンバ変数 "

    '単位タイプ：初期：MM単位
    Private myUnitType As UnitType
    ''' <summary>
    ''' Resource text for strResource, used as the GetText prefix.
    ''' </summary>
    Private myItemName As String
    ''' <summary>
    ''' Millimetre limits chosen in InitControl; every other limit below is derived from these.
    ''' </summary>
    Private myMaxMilli As Double
    Private myMinMilli As Double
    ''' <summary>
    ''' Inch limits to three decimals from GetRangeForInch; SetData clamps inch values to them.
    ''' </summary>
    Private myMaxInch As Double
    Private myMinInch As Double
    ''' <summary>
    ''' Whole-inch and sixteenths parts of the limits, from GetRangeForInchFraction.
    ''' </summary>
    Private myMaxInchFractionUp As Integer
    Private myMaxInchFractionDown As Integer
    Private myMinInchFractionUp As Integer
    Private myMinInchFractionDown As Integer
    '単位文字列
    Private myUnit As String

#End Region

End Class
End Namespace
