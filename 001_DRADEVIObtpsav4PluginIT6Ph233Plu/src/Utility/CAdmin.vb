' Counterpart of plugin 004's Utility.CAdmin (the members this plugin calls).
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace Utility
    Partial Public Class CAdmin

        '----- 2021.07.30 MFPWebDav.パス指定のチェックボックスが常にTrueになる不具合 START>> 
        ''' <summary>
        ''' SMB情報等を大文字に変換してデータを保持する
        ''' </summary>
        ''' <param name="oTarget"></param>
        ''' <remarks></remarks>
        Public Shared Sub UpdateSmbData(ByVal oTarget As CWindowsNetwork)
            ' Changes the passed object in place and returns nothing. After the call, the caller's
            ' CWindowsNetwork holds the upper-case host and workgroup.
            oTarget.Host = CStringUtil.ConvertToUpper(oTarget.Host)
            oTarget.WorkGroup = CStringUtil.ConvertToUpper(oTarget.WorkGroup)
        End Sub

        ''' <summary>
        ''' Fills in defaults on the passed admin setting in place and returns nothing. A value is
        ''' replaced only when it is missing or invalid, so a valid value set by the user survives
        ''' the call.
        ''' </summary>
        Public Shared Sub SettingDefaultCollection(objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceAdminSetting)

            ' IsNumeric rejects empty or non-numeric text, and a numeric value of zero is also
            ' replaced. For example, "" and "0" both become "20", while "15" is left as it is.
            If IsNumeric(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime) = False Then
                objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime = "20"
            Else
                If Convert.ToInt32(objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime) = 0 Then
                    objDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime = "20"
                End If
            End If

            ' Follows the same rule as the call time above, with a different default. For example,
            ' "abc" or "0" becomes "1000", and "500" stays.
            If IsNumeric(objDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DispDivisionSize) = False Then
                objDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DispDivisionSize = "1000"
            Else
                If Convert.ToInt32(objDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DispDivisionSize) = 0 Then
                    objDeviceAdminSetting.NetworkSetting.MailSend.BinaryDivision.DispDivisionSize = "1000"
                End If
            End If

            ' Seeds the sender list only when it is completely empty. A list that already holds
            ' any entry is left untouched, even if it has fewer than 20.
            If objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList.Count = 0 Then
                Dim iFaxSenderIndex As Integer
                ' Adds 20 entries with Index "1" to "20" and Name "Name1" to "Name20", each marked
                ' IsEntry = True.
                For iFaxSenderIndex = 1 To 20
                    ' Creates a new object on each pass, so every list entry is a separate
                    ' instance and not 20 references to one object.
                    Dim objFaxSenderInfo As New DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo
                    With objFaxSenderInfo
                        .Index = iFaxSenderIndex.ToString
                        .Name = "Name" + iFaxSenderIndex.ToString
                        .IsEntry = True
                        objDeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList.Add(objFaxSenderInfo)
                    End With
                Next
            End If
        End Sub

    End Class
End Namespace
