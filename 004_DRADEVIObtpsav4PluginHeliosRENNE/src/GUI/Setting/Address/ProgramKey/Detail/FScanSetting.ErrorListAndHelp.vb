' Shows or hides the combination error list together with its splitter, and opens help for the
' scan setting form.
Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

#Region "画面表示"
    Private Sub VisibleCombinationErrorList(ByVal blnVisible As Boolean)
        ' The splitter and the list are toggled together, so the splitter never appears without
        ' the list.
        Me.Splitter2.Visible = blnVisible
        Me.txtCombiErrorList.Visible = blnVisible
    End Sub
#End Region

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Library.CFormUtility.DoShowHelp(Me, Me.hlpComSetting)
    End Sub
End Class
End Namespace
