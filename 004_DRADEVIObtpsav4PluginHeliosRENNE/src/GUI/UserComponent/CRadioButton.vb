Imports System.Windows.Forms

Namespace GUI.UserComponent

    ''' <summary>RadioButton</summary>
    Public Class CRadioButton

        ''' <summary>
        ''' Radio button tooltip, as CCheckBox does for a check box: the button's own text names
        ''' the item.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objRadioButton As RadioButton, ByRef objToolTip As System.Windows.Forms.ToolTip)
            Dim strToolTipDefault As String = Library.CResource.GetResource("ToolTipDefault_RadioButton", "", "")
            CTitle.DispToolTip(objRadioButton, objToolTip, objRadioButton.Text, strToolTipDefault)
        End Sub

    End Class

End Namespace
