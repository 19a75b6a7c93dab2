' Picks a new box ID by returning one more than the largest numeric BoxID in a user box list.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.SdkLibV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Auth.Account
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.Files
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.JobInfo
Imports System.Security.Cryptography

Namespace MainControl
Partial Public Class CLocalFileConctol
    Private Shared Function getEmptyBoxId(ByVal list As DataObjectV751.Device.Box.CUserBoxList) As String
        ' Starting at zero means an empty list yields "1" and negative IDs never raise the
        ' maximum.
        Dim nMaxIdx As Integer = 0
        Dim i As Integer
        For i = 0 To list.Count - 1
            ' Each BoxID must parse as an Int32; otherwise Convert throws.
            If Convert.ToInt32(list(i).BoxID) > nMaxIdx Then
                nMaxIdx = Convert.ToInt32(list(i).BoxID)
            End If
        Next
        ' For example, IDs 3, 7 and 5 give "8".
        Return (nMaxIdx + 1).ToString
    End Function

End Class
End Namespace
