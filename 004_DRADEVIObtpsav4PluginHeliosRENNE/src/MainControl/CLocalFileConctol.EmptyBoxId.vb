' Picks a new box ID for the user box list by returning one more than the largest numeric ID
' already present.
Imports DRADEVIO.bt.psa.v4.DataObjectV41.Job
Imports DRADEVIO.bt.psa.v4.DataObjectV66.Job
Imports DRADEVIO.bt.psa.v4.DataObjectV62.Job
Imports DRADEVIO.bt.psa.v4.DataObjectV4.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV4.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV4.ScanToArea

Imports System.Security.Cryptography

Imports System.IO.File
Imports DradeVio.PSLib.PSCommon.Common.Auth.AuthInfoManagerWrapper
Imports DradeVio.PSLib.PSCommon.Common.Auth.AuthInfo
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl

Namespace MainControl
Partial Public Class CLocalFileConctol

#Region "サブルーチン群"

    ''' <summary>
    ''' 空きのBoxIdを取得
    ''' </summary>
    ''' <param name="list">ボックス一覧</param>
    ''' <returns>空きのBoxId</returns>
    Private Shared Function getEmptyBoxId(ByVal list As Global.DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box.CUserBoxList) As String
        ' Starting at zero makes an empty list yield "1" and keeps negative IDs from lowering the
        ' result.
        Dim max As Integer = 0
        For idx As Integer = 0 To list.Count - 1
            ' Each BoxID goes through Convert.ToInt32, so one that can't be converted throws.
            If Convert.ToInt32(list.Item(idx).BoxID) > max Then
                max = Convert.ToInt32(list.Item(idx).BoxID)
            End If
        Next

        ' IDs 3, 7, 5 give "8"; gaps such as 4 are not reused.
        Return (max + 1).ToString
    End Function

#End Region

End Class
End Namespace
