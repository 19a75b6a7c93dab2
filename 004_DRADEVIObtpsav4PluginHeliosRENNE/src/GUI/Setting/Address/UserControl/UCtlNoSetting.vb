' Counterpart of plugin 001's control of the same name, on V719 data.
Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Placeholder panel holding only an empty group box, for address types without settings.
''' </summary>
Public Class UCtlNoSetting

    Public Sub New()
        '===== Detail Comment Relationship Class =====
        '--- Method Name:New
        '--- Function Summary:コンストラクタ
        '--- Argument:
        '--- Return Value:
        '==================================

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub


End Class
End Namespace
