' Gives a check box a tool tip taken from its own caption, with a default text from resources, and
' shows a message box naming the class if any step throws.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Namespace GUI.UserComponent

    ''' <summary>CheckBox</summary>
    Public Class CCheckBox

        ''' <summary>
        ''' Check Box初期化
        ''' </summary>
        ''' <param name="objCheckBox"></param>
        ''' <param name="objToolTip"></param>
        Public Shared Sub InitControl(ByVal objCheckBox As CheckBox, ByRef objToolTip As System.Windows.Forms.ToolTip)

            Try
                Dim strToolTipDefault As String = Library.CResource.GetResource("ToolTipDefault_CheckBox_2", "", "")
                ' CTitle.GetItemName turns the caption into the tip text, and DispToolTip applies
                ' it to the check box.
                Dim strToolTip As String = CTitle.GetItemName(objCheckBox.Text)
                CTitle.DispToolTip(objCheckBox, objToolTip, strToolTip, strToolTipDefault)

            Catch
                MessageBox.Show("CCheckBox")
            End Try

        End Sub
    End Class
End Namespace
