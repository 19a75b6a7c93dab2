' Builds the fixed combo box choices used by the authentication prohibition settings and exposes
' the edited and error flags of a COperationLevel. Six of the seven lists share one shape: a
' Boolean setting stored as the text Convert.ToString gives, with False for Permission and True
' for Prohibition, in that order. GetFromAddressLockItemList is the exception, offering three
' named string values instead of a Boolean. Every call creates a new ArrayList, so a caller can
' bind or change one list without affecting another control.
Imports System.Collections
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent

Namespace Utility
    Public Class CAuthProhibitionSetting

        Public Shared Function GetPriorityJobChangeLockItemList() As ArrayList
            Dim lstItemList As New ArrayList

            ' Convert.ToString on a Boolean yields "False" and "True", so these are the values a
            ' bound combo box compares with the setting's text; Permission sits at index 0 and
            ' Prohibition at index 1.
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("Permission")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("Prohibition")))
            Return lstItemList
        End Function

        Public Shared Function GetDeleteJobLockItemList() As ArrayList
            Dim lstItemList As New ArrayList

            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("Permission")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("Prohibition")))
            Return lstItemList
        End Function

        Public Shared Function GetAddressLockItemList() As ArrayList
            Dim lstItemList As New ArrayList

            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("Permission")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("Prohibition")))
            Return lstItemList
        End Function

        Public Shared Function GetMagnificationLockItemList() As ArrayList
            Dim lstItemList As New ArrayList

            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("Permission")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("Prohibition")))
            Return lstItemList
        End Function

        Public Shared Function GetFromAddressLockItemList() As ArrayList
            Dim lstItemList As New ArrayList

            ' Unlike the other lists, the values here are the strings Allow, FixedAdminAddr and
            ' PriorityUserAddr, and the first choice is shown with the Enabled text rather than
            ' Permission.
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Allow", Library.CResource.GetResource("Enabled")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("FixedAdminAddr", Library.CResource.GetResource("Prohibition_AdminAddress")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("PriorityUserAddr", Library.CResource.GetResource("Prohibition_UserAddress")))
            Return lstItemList
        End Function

        Public Shared Function GetOverlayLockItemList() As ArrayList
            Dim lstItemList As New ArrayList

            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("Permission")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("Prohibition")))
            Return lstItemList
        End Function

        Public Shared Function GetAuthDataRegisterLockItemList() As ArrayList
            Dim lstItemList As New ArrayList

            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(False), Library.CResource.GetResource("Permission")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(True), Library.CResource.GetResource("Prohibition")))
            Return lstItemList
        End Function

        ''' <summary>
        ''' Both flags are read straight from the COperationLevel object, so they reflect whatever
        ''' state it keeps and nothing is computed here.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objOperationLevel As DataObjectV719.Device.AdminSetting.Permanent.COperationLevel) As Boolean
            Return objOperationLevel.IsEdited
        End Function

        Public Shared Function IsError(ByVal objOperationLevel As DataObjectV719.Device.AdminSetting.Permanent.COperationLevel) As Boolean
            Return objOperationLevel.IsError
        End Function
    End Class
End Namespace
