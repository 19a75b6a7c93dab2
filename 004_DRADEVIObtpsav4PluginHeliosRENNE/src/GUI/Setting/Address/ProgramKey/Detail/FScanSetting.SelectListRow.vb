' Makes the row at a text-given index the only selected row of lstSetting and scrolls to it.
Namespace GUI.Setting.Address.ProgramKey.Detail
Partial Public Class FScanSetting
    Inherits System.Windows.Forms.Form

    Private Sub SelectListRow(ByVal strListIndex As String)
        lstSetting.SelectedItems.Clear()
        ' Non-numeric text or an out-of-range index throws here, after the old selection is
        ' already cleared.
        lstSetting.Items(Convert.ToInt32(strListIndex)).Selected = True
        lstSetting.EnsureVisible(Convert.ToInt32(strListIndex))
    End Sub
End Class
End Namespace
