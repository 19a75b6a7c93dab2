' Wraps a UCtlSizeSetting in a titled group with a checkbox that switches the setting on or off,
' where a value of 0 stands for off. InitControl passes the group title into the inner control,
' which appends the allowed range, and it must run before SetData. SetData checks the box for any
' nonzero value and enables the inner control only while the box is checked. GetData and GetValue
' report "0" whenever the box is clear, and changes from both the inner control and the checkbox
' are re-raised as DataChanged.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Setting.Address.UserControl
Public Class UCtlSizeSettingFrame

    '----------------------------------------------------------------------

#Region " カスタムイベント宣言 "

    Public Event DataChanged(ByVal sender As Object)

#End Region

#Region " プロパティ "

    Public Property LabelText() As String
        Get
            Return grpTitle_Acs.Text
        End Get
        Set(ByVal Value As String)
            grpTitle_Acs.Text = Value
        End Set
    End Property

    Public Property UnitText() As String
        Get
            Return ctlSize.UnitText
        End Get
        Set(ByVal Value As String)
            ctlSize.UnitText = Value
        End Set
    End Property

#End Region

#Region " メソッド "

    ''' <summary>
    ''' The checkbox follows the raw input, not the value the inner control ends up showing, so "0"
    ''' leaves it clear even if the inner editor shows a clamped minimum. Changing Checked here
    ''' fires chkSetting_Acs_CheckedChanged, so SetData can raise DataChanged.
    ''' </summary>
    Public Sub SetData(ByVal strValue As String)

        If IsNumeric(strValue) = False Then
            strValue = "0"
        End If
        ctlSize.SetData(strValue)
        '設定状態を設定
        If Convert.ToDouble(strValue) = 0 Then
            Me.chkSetting_Acs.Checked = False
        Else
            Me.chkSetting_Acs.Checked = True
        End If

        '使用可否制御
        Call SetEnabled()

    End Sub

    Private Sub SetEnabled()
        Me.ctlSize.Enabled = Me.chkSetting_Acs.Checked
    End Sub

    Public Sub GetData(ByRef strValue As String)

        If Me.chkSetting_Acs.Checked = False Then
            strValue = "0"
        Else
            strValue = ctlSize.GetData
        End If
    End Sub

    ''' <summary>
    ''' Off, or text that does not parse as a Double, both give "0".
    ''' </summary>
    Public Function CreateValueList(ByVal _Setting As Boolean, ByVal _Value As String) As String
        If _Setting = False Then
            Return "0"
        Else
            If IsNumeric(_Value) = True Then
                Return _Value
            Else
                Return "0"
            End If
        End If
    End Function

    Public Function GetValue() As String
        Return CreateValueList(Me.chkSetting_Acs.Checked, ctlSize.GetValue)
    End Function

    ''' <summary>
    ''' A zero inner value or a clear box yields the item name with strNoSettingText; otherwise the
    ''' inner control's own summary is used.
    ''' </summary>
    Public Function GetText(ByVal strNoSettingText As String) As String
        If Convert.ToDouble(ctlSize.GetValue()) = 0 Then
            Return myItemName & ":" & strNoSettingText
        Else
            If Me.chkSetting_Acs.Checked = False Then
                Return myItemName & ":" & strNoSettingText
            Else
                Return ctlSize.GetText()
            End If
        End If
    End Function

    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal strResource As String _
                           , ByVal enmUnitType As UnitType, ByVal enmNumericType As NumericType)

        Dim strAreaText As String = grpTitle_Acs.Text
        ' The title goes in ByRef and comes back with the range appended; this frame passes
        ' IsA4Device as False.
        ctlSize.InitControl(objDefineItem, strResource, enmUnitType, strAreaText, enmNumericType, False)
        grpTitle_Acs.Text = strAreaText

        myItemName = CResource.GetResource(strResource, "", "")

    End Sub

#End Region

#Region " イベント "

    Private Sub ctlSize_DataChanged(ByVal sender As Object) Handles ctlSize.DataChanged
        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub chkSetting_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSetting_Acs.CheckedChanged
        '使用可否制御
        Call SetEnabled()

        RaiseEvent DataChanged(Me)
    End Sub

    Private Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim dblWork As Double = 0.0
        Return Double.TryParse(sCheck, dblWork)
    End Function

#End Region

#Region " メンバ変数 "

    Private myItemName As String

#End Region

End Class
End Namespace
