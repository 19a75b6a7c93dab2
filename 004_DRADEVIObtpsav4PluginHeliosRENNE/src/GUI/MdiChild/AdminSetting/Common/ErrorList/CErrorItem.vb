' Holds one error entry, naming the admin setting type and item index it belongs to plus a
' resource code and detail message; Copy returns a separate instance with the same four values.
Namespace GUI.MdiChild.AdminSetting.Common.ErrorList
    Public Class CErrorItem

#Region "Properties"
        Public Property AdminType As CConst.TypeAdminSetting

        Public Property ItemIndex As Integer

        Public Property ResourceCode As String = ""

        Public Property DetailMessage As String = ""
#End Region

#Region "Copy"
        Public Function Copy() As CErrorItem
            Return New CErrorItem With {.AdminType = Me.AdminType, .ItemIndex = Me.ItemIndex, .ResourceCode = Me.ResourceCode, .DetailMessage = Me.DetailMessage}
        End Function
#End Region

    End Class
End Namespace
