' Validates the permanent administrator settings against their definition object and reports
' failures through the shared Validater state. Valids first clears Validater.ErrorLists. It then
' checks Name, InternalTelephone and Address against the definition and adds a UTF-8 byte-length
' limit for Name. It returns True only when no error was recorded, so callers must read ErrorLists
' before the next validation clears it.
Imports System.Text

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

''' <summary>
''' 入力チェッククラス
''' </summary>
''' <remarks></remarks>
Namespace Define.Valid.DevicePermanentSetting
    Public Class Admin
        Inherits Check.CommonCheck

        ''' <summary>
        ''' 入力チェック
        ''' </summary>
        ''' <param name="objCheckObject">チェック値</param>
        ''' <param name="objDefObject">チェック定義</param>
        ''' <remarks>入力項目チェックを行う</remarks>
        Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CAdmin, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.CAdmin) As Boolean

            'エラー項目クリア
            Validater.ErrorLists.Clear()

            '装置操作権限(管理者)
            If Not chkDefineItem(objCheckObject.Name, objDefObject.Name) Then
                setErrorItem(Fixed.ADMIN.Name)
            ElseIf Not objCheckObject.Name = "" AndAlso Encoding.UTF8.GetBytes(objCheckObject.Name).GetUpperBound(0) >= 30 Then
                Validater.ErrorStatus = Fixed.ERR_STATUS.MaxLength
                setErrorItem(Fixed.ADMIN.Name)
            End If

            '内線番号
            If Not chkDefineItem(objCheckObject.InternalTelephone, objDefObject.InternalTelephone) Then
                setErrorItem(Fixed.ADMIN.InternalTelephone)
            End If

            '住所
            If Not chkDefineItem(objCheckObject.Address, objDefObject.Address) Then
                setErrorItem(Fixed.ADMIN.Address)
            End If

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
