Namespace GUI.Main.Controls
Partial Public Class CFileAccess
#Region "--- Method ---"

    ''' <summary>
    ''' True when at least two of the four fax line flags are set; one or none gives False.
    ''' </summary>
    Private Function CheckFaxMultiLineSupport(ByVal _Device As DataObjectV719.CDevice) As Boolean
        ''Initialize variable
        Dim _supportFaxCount As Integer = 0
        Dim _supportFuntion As DataObjectV719.Device.AdminSetting.DetailInfo.CSupportFunction = _Device.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction

        'Check support fax function
        If _supportFuntion.IsSupportFax Then
            _supportFaxCount += 1
        End If

        ' Flags count independently, so fax 1 and 3 without 2 still make two lines.
        If _supportFuntion.IsSupportFax2nd Then
            _supportFaxCount += 1
        End If

        If _supportFuntion.IsSupportFax3rd Then
            _supportFaxCount += 1
        End If

        If _supportFuntion.IsSupportFax4th Then
            _supportFaxCount += 1
        End If

        'Check if counter of fax support >= 2 
        'Return True if this device support fax multi line else return False
        If _supportFaxCount >= 2 Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region
End Class

End Namespace
