' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Holds the SIP fax number of a speed-dial address.
''' </summary>
Public Class UCtlSipFax
#Region "Constructor"
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化処理
        myInit()
    End Sub
#End Region

#Region "Link Function"
    ''' <summary>Object情報をGUIへ</summary>
    Public Sub ObjectToGUI(ByVal objSipFaxMode As DataObjectV719.Device.Address.Parameter.CSipFaxMode)

        ' A Nothing objSipFaxMode throws NullReferenceException at the first member access.
        With objSipFaxMode
            txtPhoneNumber.Text = .PhoneNumber
        End With

    End Sub

    ''' <summary>GUI情報をObjectへ</summary>
    Public Sub GUIToObject(ByRef objSipFaxMode As DataObjectV719.Device.Address.Parameter.CSipFaxMode)

        With objSipFaxMode
            .PhoneNumber = txtPhoneNumber.Text
        End With

    End Sub

    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.Abbr.CSipFaxMode, ByRef objLabelNecessary As Label, ByRef objToolTip As ToolTip)

        ' The input rules for the number come from objDefine.PhoneNumber, with lblPhoneNumber_Acs
        ' as its label.
        txtPhoneNumber.InitControl(objDefine.PhoneNumber, GUI.UserComponent.PsaInputText.ControlType.FaxNumber, lblPhoneNumber_Acs, objLabelNecessary, objToolTip)

    End Sub

#End Region

#Region "Method"
    ''' <summary>初期化処理</summary>
    Private Sub myInit()
    End Sub
#End Region

End Class
End Namespace
