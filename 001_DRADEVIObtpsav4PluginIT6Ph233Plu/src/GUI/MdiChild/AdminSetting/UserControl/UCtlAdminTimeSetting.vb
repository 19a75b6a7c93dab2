' Counterpart of plugin 004's control of the same name, on V751 data objects.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' Edits one hour-and-minute time with two combo boxes: hours 0 to 23 and minutes 0 to 59, each
''' item holding its number as a string. It remembers the values last loaded by SetData, so a
''' disabled control reports them unchanged. InitControl fills the lists and wires the change
''' events, so it must run before SetData for the selections to find their items.
''' </summary>
Public Class UCtlAdminTimeSetting

#Region "Declare"

    Private myParameterInfo As CParameterInfo
    Private myDispSpread As Common.CConst.DoDispValueOnSpread

    ''' <summary>
    ''' Hour and minute from the last SetData. While the control is disabled, GetData and GetValue
    ''' return these and ignore what the combos show.
    ''' </summary>
    Private myInitHour As Integer
    Private myInitMinutes As Integer

#End Region

#Region "Constractor"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "Event"

    ''' <summary>
    ''' Raised with this control as sender when either combo's selected value changes. This includes
    ''' changes made by SetData once InitControl has wired the handlers.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "Public Method"

    Public Sub SetData(ByVal _CommonTimeAccessValue As CCommonTimeAccessValue)

        ' Values are assigned as strings so they match the string values in the lists, e.g. hour 7
        ' selects the item "7".
        Me.cmbHour.SelectedValue = Convert.ToString(_CommonTimeAccessValue.HourValue)
        Me.cmbMunites.SelectedValue = Convert.ToString(_CommonTimeAccessValue.MinuteValue)

        myInitHour = Convert.ToInt32(_CommonTimeAccessValue.HourValue)
        myInitMinutes = Convert.ToInt32(_CommonTimeAccessValue.MinuteValue)

    End Sub

    ''' <summary>
    ''' Writes the combo selections back only while enabled. Otherwise it writes back the SetData
    ''' values, so a disabled control never alters the object.
    ''' </summary>
    Public Sub GetData(ByVal _CommonTimeAccessValue As CCommonTimeAccessValue)

        If Me.Enabled Then
            _CommonTimeAccessValue.HourValue = Convert.ToInt32(Me.cmbHour.SelectedValue)
            _CommonTimeAccessValue.MinuteValue = Convert.ToInt32(Me.cmbMunites.SelectedValue)

        Else
            _CommonTimeAccessValue.HourValue = myInitHour
            _CommonTimeAccessValue.MinuteValue = myInitMinutes
        End If

    End Sub

    Public Function GetText() As String

        If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
            ' Uses the displayed text left-padded to two digits, e.g. hour 7 and minute 5 give
            ' "07:05".
            Return String.Concat(Convert.ToString(Me.cmbHour.Text).PadLeft(2, "0"c), ":", Convert.ToString(Me.cmbMunites.Text).PadLeft(2, "0"c))

        Else
            Return myParameterInfo.GetNoSettingMessage

        End If

    End Function

    ''' <summary>
    ''' Unlike GetText, this form is unpadded, e.g. 7 and 5 give "7,5".
    ''' </summary>
    Public Function GetValue() As String

        If Me.Enabled Then
            Return CreateValueList(Convert.ToInt32(Me.cmbHour.SelectedValue), Convert.ToInt32(Me.cmbMunites.SelectedValue))
        Else
            Return CreateValueList(myInitHour, myInitMinutes)
        End If

    End Function

    ''' <summary>
    ''' Plain integer text joined by a comma, e.g. 23 and 0 give "23,0".
    ''' </summary>
    Public Shared Function CreateValueList(ByVal _Hour As Integer, ByVal _Munites As Integer) As String

        Return Convert.ToString(_Hour) & "," & Convert.ToString(_Munites)

    End Function

    '-------------------------------------------------
    '------ 初期化処理
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip, _
                    ByVal objParameterInfo As CParameterInfo, _
                    Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

        'コンボボックスリストの作成
        CFormUtility.SetComboBoxItem(cmbHour, GetSettingHourList)
        CFormUtility.SetComboBoxItem(cmbMunites, GetSettingMunitesList)

        myParameterInfo = objParameterInfo
        myDispSpread = enmDispSpread

        ' The handlers are attached only after the lists are filled, so filling them raises no
        ' DataChanged. Calling InitControl again attaches them a second time, and each change is
        ' then raised twice.
        AddHandler cmbHour.SelectedValueChanged, AddressOf cmbHour_SelectedValueChanged
        AddHandler cmbMunites.SelectedValueChanged, AddressOf cmbMunites_SelectedValueChanged

    End Sub

#End Region

#Region "Private Method"

    ''' <summary>
    ''' Builds 24 items, 0 to 23, each using the plain number string as both display text and value.
    ''' </summary>
    Private Function GetSettingHourList() As ArrayList

        Dim _List As New ArrayList

        For _Cnt As Integer = 0 To 23

            _List.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem(_Cnt.ToString, _Cnt.ToString))

        Next

        Return _List

    End Function

    ''' <summary>
    ''' Builds 60 items, 0 to 59, in the same text-equals-value form as the hour list.
    ''' </summary>
    Private Function GetSettingMunitesList() As ArrayList

        Dim _List As New ArrayList

        For _Cnt As Integer = 0 To 59

            _List.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem(_Cnt.ToString, _Cnt.ToString))

        Next

        Return _List

    End Function

#End Region

#Region "Event Method"

    Private Sub cmbHour_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)

    End Sub

    Private Sub cmbMunites_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)


    End Sub
#End Region

End Class
End Namespace
