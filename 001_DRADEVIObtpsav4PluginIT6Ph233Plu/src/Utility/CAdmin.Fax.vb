' Counterpart of plugin 004's Utility.CAdmin, on V751: the lists and the check of the fax
' line dialog (Fax.FLineSetting), which UCtlAdminVoIPSetting opens.
Namespace Utility
    Partial Public Class CAdmin

        ''' <summary>
        ''' [メソッド]V17最大送信速度のListItemを取得する.
        ''' </summary>
        Public Shared Function GetV17TxMaxSpeed() As ArrayList
            ' Eight transmit speeds in the order V17, V29, V27, fastest first within each. Every
            ' key is Line_V17TxMaxSpeed_ plus the code, and the third argument is empty, unlike
            ' the Admin lists that pass English text.
            Return New ArrayList From { _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_14400bps", Library.CResource.GetResource("Line_V17TxMaxSpeed_V17_14400bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_12000bps", Library.CResource.GetResource("Line_V17TxMaxSpeed_V17_12000bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_9600bps", Library.CResource.GetResource("Line_V17TxMaxSpeed_V17_9600bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_7200bps", Library.CResource.GetResource("Line_V17TxMaxSpeed_V17_7200bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V29_9600bps", Library.CResource.GetResource("Line_V17TxMaxSpeed_V29_9600bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V29_7200bps", Library.CResource.GetResource("Line_V17TxMaxSpeed_V29_7200bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V27_4800bps", Library.CResource.GetResource("Line_V17TxMaxSpeed_V27_4800bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V27_2400bps", Library.CResource.GetResource("Line_V17TxMaxSpeed_V27_2400bps", String.Empty, "")) _
            }
        End Function

        ''' <summary>
        ''' [メソッド]V17最大受信速度のListItemを取得する.
        ''' </summary>
        Public Shared Function GetV17RxMaxSpeed() As ArrayList
            ' Receive offers only the top speed of each family, three items under
            ' Line_V17RxMaxSpeed_ keys. A transmit code such as "V17_12000bps" has no matching
            ' item here.
            Return New ArrayList From { _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V17_14400bps", Library.CResource.GetResource("Line_V17RxMaxSpeed_V17_14400bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V29_9600bps", Library.CResource.GetResource("Line_V17RxMaxSpeed_V29_9600bps", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("V27_4800bps", Library.CResource.GetResource("Line_V17RxMaxSpeed_V27_4800bps", String.Empty, "")) _
            }
        End Function

        ''' <summary>
        ''' [メソッド]符号化能力のListItemを取得する.
        ''' </summary>
        Public Shared Function GetCordingAbility() As ArrayList
            ' Four coding sets, each adding one scheme to the one before, from MH alone to
            ' MH_MR_MMR_JBIG.
            Return New ArrayList From { _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MH", Library.CResource.GetResource("Line_CordingAbility_MH", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MH_MR", Library.CResource.GetResource("Line_CordingAbility_MH_MR", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MH_MR_MMR", Library.CResource.GetResource("Line_CordingAbility_MH_MR_MMR", String.Empty, "")), _
                New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("MH_MR_MMR_JBIG", Library.CResource.GetResource("Line_CordingAbility_MH_MR_MMR_JBIG", String.Empty, "")) _
            }
        End Function

        ''' <summary>
        ''' [関数]FAX回線設定入力チェック
        ''' </summary>
        Public Shared Function LineValidator(ByVal objLine As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CLine, _
                                             ByRef strErrorResource As String) As Boolean
            ' Cleared before validation, so a True return leaves the resource key empty.
            strErrorResource = ""
            ' Execute gives only pass or fail. The detail is then read from the shared
            ' Define.Validater through ErrorStatus and ErrorFormatPatternValue.
            If Define.Validater.Execute(objLine) = False Then
                ' The pattern goes through a local into ToResource and is written back afterwards,
                ' so Define.Validater keeps the value the local holds after conversion.
                Dim pattern As String = Define.Validater.ErrorFormatPatternValue
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
                Define.Validater.ErrorFormatPatternValue = pattern
                Return False
            End If

            ' Reached only when Execute passes; strErrorResource is still the empty string set at
            ' the start.
            Return True
        End Function
    End Class
End Namespace
