' Narrows PsaInputText to IPv6 text. InitControl gives the base ControlType.All, and a second
' KeyPress handler on the same inner box decides which keys pass.
Imports System.Windows.Forms

Namespace GUI.UserComponent

    ''' <summary>
    ''' PsaInputText for IPv6 addresses: takes hexadecimal digits, ":" and "." (an IPv4 tail).
    ''' </summary>
    Public Class PsaInputTextIPV6
        Inherits PsaInputText

        Public Enum ControlTypeIPV6
            IpAddress
        End Enum

        Public Overloads Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                                         ByVal enmControlType As ControlTypeIPV6, _
                                         ByVal objLabelTitle As Label, _
                                         ByVal objLabelNecessary As Label, _
                                         ByRef objToolTip As ToolTip)
            ' ControlTypeIPV6 is not passed on; with All, the base IsAccepted accepts every
            ' character.
            MyBase.InitControl(objDefineItem, ControlType.All, objLabelTitle, objLabelNecessary, objToolTip)
        End Sub

        Private Sub txtData_KeyPressIPV6(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtData.KeyPress
            If Char.IsControl(e.KeyChar) Then Return
            ' Uri.IsHexDigit takes 0-9, a-f and A-F. Example: "fe80::1" can be typed, while a "g"
            ' is blocked.
            e.Handled = Not (Uri.IsHexDigit(e.KeyChar) OrElse e.KeyChar = ":"c OrElse e.KeyChar = "."c)
        End Sub

    End Class

End Namespace
