' Shared string constants for the GUI: markers for default, required, alternate and unset values,
' separators for displayed and stored data, and the user-reference licence keys Level and Group.
Option Explicit On
Option Strict On

Namespace GUI.Common
    

    Public Class CConst

#Region "起動モードの定数"
        ''' <summary>
        ''' DEFAULT_MARK and NECESSARY_MARK hold the same text, so the mark alone cannot tell the
        ''' two cases apart.
        ''' </summary>
        Public Const DEFAULT_MARK As String = "*"
        Public Const NECESSARY_MARK As String = "*"
        Public Const ALTERNATE_MARK As String = "**"
        Public Const NO_SETTING_MARK As String = "-"

#End Region

#Region "表示用文字"
        Public Const DISP_EQUAL As String = "="
        Public Const DISP_SEPARATER As String = ", "
#End Region

#Region "データ文字"
        Public Const DATA_SEPARATER As String = ","
        Public Const FIELD_SEPARATER As String = ":"
        Public Const TIME_SEPARATER As String = ":"
        Public Const AREA_SEPARATER As String = " - "
#End Region

#Region "ユーザ参照ライセンス"

        Public Const USEREFERLICENCE_LEVEL As String = "Level"
        Public Const USEREFERLICENCE_GROUP As String = "Group"

#End Region
    End Class

End Namespace
