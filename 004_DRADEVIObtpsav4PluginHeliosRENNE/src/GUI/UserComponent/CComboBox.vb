' Prepares a combo box next to its title label. The tool-tip text comes from the label caption,
' and the label is marked through CTitle.DispNecessary when a define item is given. Any exception
' is caught and reported in a message box naming the class.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Namespace GUI.UserComponent

    ''' <summary>ComboBox</summary>
    Public Class CComboBox
        ''' <summary>
        ''' ComboBox初期化
        ''' </summary>
        ''' <param name="objDefineItem"></param>
        ''' <param name="objComboBox"></param>
        ''' <param name="objLabelTitle"></param>
        ''' <param name="objToolTip"></param>
        ''' <remarks>共通初期処理
        ''' </remarks>
        Public Shared Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                                      ByVal objComboBox As ComboBox, _
                                      ByVal objLabelTitle As Label, _
                                      ByRef objToolTip As System.Windows.Forms.ToolTip)

            Try
                Dim strToolTipDefault As String = Library.CResource.GetResource("ToolTipDefault_ComboBox", "", "")
                Dim strToolTip As String = CTitle.GetItemName(objLabelTitle.Text)
                ' Replace removes every colon, not just the trailing one. For example,
                ' "Host:Port:" becomes "HostPort", while text without a trailing colon keeps any
                ' inner colons.
                If strToolTip.EndsWith(":") Then
                    strToolTip = strToolTip.Replace(":", "")
                End If
                CTitle.DispToolTip(objComboBox, objToolTip, strToolTip, strToolTipDefault)

                ' A Nothing define item skips only the marking of the label. The tool tip has
                ' already been set above.
                If objDefineItem IsNot Nothing Then
                    CTitle.DispNecessary(objDefineItem, objLabelTitle)
                End If

            Catch
                MessageBox.Show("CComboBox")
            End Try

        End Sub
    End Class
End Namespace
