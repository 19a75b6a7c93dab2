' Pairs a UCtlSizeSetting (ctlSize) with a check box, chkSetting_Acs, so a size can be switched
' off; a value of 0 means "not set". SetData ticks the box for a nonzero value and enables ctlSize
' only while it is ticked. GetData, GetValue and GetText return "0" or a no-setting text when the
' size is off, and otherwise delegate to ctlSize. InitControl forwards setup and writes the range
' text into the group box title. Size edits and check toggles both surface as this control's
' DataChanged.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Frames
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.UserComponentExtension

Namespace GUI.Setting.Address.UserControl

    Partial Public Class UCtlSizeSettingFrame
        Inherits System.Windows.Forms.UserControl

#Region "Enum/Const/Event"

        ''' <summary>
        ''' Raised with the frame as sender, both when ctlSize reports a change and when the check
        ''' box toggles.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object)

#End Region

        Public Sub New()
            MyBase.New()

            InitializeComponent()

        End Sub

#Region "Properties"

        ''' <summary>
        ''' ラベルのテキスト設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property LabelText() As String
            Get
                Return Me.grpTitle_Acs.Text
            End Get
            Set(ByVal value As String)
                Me.grpTitle_Acs.Text = value
            End Set
        End Property

        ''' <summary>
        ''' ラベルのテキスト設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property UnitText() As String
            Get
                ' This passes through to ctlSize, whose InitControl replaces the text with a unit
                ' resource.
                Return Me.ctlSize.UnitText
            End Get
            Set(ByVal value As String)
                Me.ctlSize.UnitText = value
            End Set
        End Property

#End Region

#Region " MicroMeter Pub Function,Sub "

        ''' <summary>
        ''' 設定されている値をコントロールに設定する
        ''' </summary>
        ''' <param name="strValue">設定値</param>
        ''' <remarks></remarks>
        Public Sub SetData(ByVal strValue As String)

            If IsNumeric(strValue) Then
            Else
                strValue = "0"
            End If

            Me.ctlSize.SetData(strValue)

            ' A zero value means "no setting", so the box is ticked only for nonzero values.
            If Convert.ToDouble(strValue) = 0 Then
                Me.chkSetting_Acs.Checked = False
            Else
                Me.chkSetting_Acs.Checked = True
            End If
            ' Enabled follows the check box: an unchecked size stays uneditable but keeps its
            ' spinner value.
            Me.SetEnabled()

        End Sub

        ''' <summary>
        ''' Enabled設定
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub SetEnabled()
            'Enabled設定
            Me.ctlSize.Enabled = Me.chkSetting_Acs.Checked

        End Sub

        ''' <summary>
        ''' データを取得する
        ''' </summary>
        ''' <param name="strValue"></param>
        ''' <remarks></remarks>
        Public Sub GetData(ByRef strValue As String)

            If Me.chkSetting_Acs.Checked = False Then
                ' When unchecked, "0" is returned whatever the spinner holds.
                strValue = "0"
            Else
                strValue = Me.ctlSize.GetData
            End If

        End Sub

#End Region

#Region " Milli Pub Function,Sub "

        ''' <summary>
        ''' セットされた個別値とGUI上の値を繋げたものをValueListにして返す<br/>
        ''' 現在このUserControlにはGetDataByValueListはない
        ''' タブページ全体でValueListを作る関数は存在するため<br/>
        ''' 個別には利用不可
        ''' </summary>
        ''' <param name="_Setting">設定有無</param>
        ''' <param name="_Value">設定値</param>
        ''' <returns>ValueList</returns>
        ''' <remarks></remarks>
        Public Function CreateValueList(ByVal _Setting As Boolean, ByVal _Value As String) As String

            ' Traced: (False, "12.5") gives "0"; (True, "abc") gives "0"; (True, "12.5") gives
            ' "12.5".
            If _Setting = False Then
                Return "0"
            End If

            If IsNumeric(_Value) Then
            Else
                Return "0"
            End If

            Return _Value

        End Function

        ''' <summary>
        ''' ValueListを返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetValue() As String

            Return CreateValueList(Me.chkSetting_Acs.Checked, ctlSize.GetValue)

        End Function

        ''' <summary>
        ''' サマリ表示する文字列を返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetText(ByVal strNoSettingText As String) As String

            ' A zero size counts as no setting even when the box is ticked.
            If Convert.ToDouble(ctlSize.GetValue) = 0 Then
                Return Me.myItemName & ":" & strNoSettingText
            End If

            If Me.chkSetting_Acs.Checked = False Then
                Return Me.myItemName & ":" & strNoSettingText
            Else
                Return Me.ctlSize.GetText
            End If

        End Function

#End Region

#Region "Init Controls"

        Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal strResource As String, ByVal enmUnitType As CEnumDefine.UnitType, ByVal enmNumericType As CEnumDefine.NumericType)

            ' The current group box title is passed as the range text, so the range is appended to
            ' it. A second call appends it again. IsA4Device is not passed, so it takes its
            ' default of False.
            Dim strAreaText As String = Me.grpTitle_Acs.Text
            Me.ctlSize.InitControl(objDefineItem, strResource, enmUnitType, strAreaText, enmNumericType)
            ' The item name comes from the same resource key as ctlSize's and prefixes the
            ' no-setting summary.
            Me.grpTitle_Acs.Text = strAreaText

            'タイトル設定
            Me.myItemName = CResource.GetResource(strResource, "", "")

        End Sub

#End Region

#Region "Milli Private Function,Sub"

        Private Sub ctlSize_DataChanged(ByVal sender As Object)
            ' The inner control's change is re-raised with this frame as sender.
            RaiseEvent DataChanged(Me)

        End Sub

        Private Sub chkSetting_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            ' Enabled state is updated before the event, so listeners already see ctlSize enabled
            ' or disabled to match the box.
            Me.SetEnabled()
            RaiseEvent DataChanged(Me)
        End Sub

        ''' <summary>
        ''' 数値かどうか返します。
        ''' </summary>
        ''' <param name="sCheck"></param>
        ''' <returns>True:数値</returns>
        ''' <remarks></remarks>
        Private Function IsNumeric(ByVal sCheck As String) As Boolean

            ' Same check as in UCtlSizeSetting: Double.TryParse with the current culture, False
            ' for Nothing or an empty string.
            Dim d As Double = 0

            Return Double.TryParse(sCheck, d)

        End Function

#End Region

#Region "My"

        Private myItemName As String

#End Region


    End Class

End Namespace
