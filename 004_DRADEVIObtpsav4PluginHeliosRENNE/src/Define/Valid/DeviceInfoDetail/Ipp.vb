' Validates one device's IPP network settings against a definition object, field by field, using
' the inherited chkDefineItem and setErrorItem helpers. Each failed comparison records a field
' constant, and element failures also set an array position, through the shared Validater state.
' Authentication fields are checked only under nested conditions on the checked object's own
' flags. The operation list is compared element by element only after its size matches. The
' function returns False when any error was recorded during the call.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' IPP検証クラス
    ''' </summary>
    Public Class Ipp : Inherits CommonCheck
        ''' <summary>
        ''' IPPの検証を行う。
        ''' </summary>
        ''' <param name="objCheckObject">検証対象オブジェクト</param>
        ''' <param name="objDefObject">定義オブジェクト</param>
        ''' <returns>検証エラーが発生した場合False</returns>
        Public Shared Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIpp _
                                      , ByVal objDefObject As Define.Objects.DeviceInfoDetail.CIpp) As Boolean
            ' The shared error list is emptied first, so the result reflects only this call.
            ' Errors left by an earlier validation are discarded, so callers must read them before
            ' validating again.
            Validater.ErrorLists.Clear()

            ' Checks do not stop at the first failure; every mismatching field is recorded, so one
            ' call can yield several errors.
            If chkDefineItem(objCheckObject.Enable, objDefObject.Enable) = False Then
                setErrorItem(Define.Constant.Fixed.IPP.Enable)
            End If
            If chkDefineItem(objCheckObject.PrinterName, objDefObject.PrinterName) = False Then
                setErrorItem(Define.Constant.Fixed.IPP.PrinterName)
            End If
            If chkDefineItem(objCheckObject.Location, objDefObject.Location) = False Then
                setErrorItem(Define.Constant.Fixed.IPP.Location)
            End If
            If chkDefineItem(objCheckObject.Info, objDefObject.Info) = False Then
                setErrorItem(Define.Constant.Fixed.IPP.Info)
            End If
            If chkDefineItem(objCheckObject.AcceptingJob, objDefObject.AcceptingJob) = False Then
                setErrorItem(Define.Constant.Fixed.IPP.AcceptingJob)
            End If

            ' The Enable value is compared here, but the gate below uses IsEnable, so the nested
            ' authentication checks depend on that property.
            If chkDefineItem(objCheckObject.IppAuthentication.Enable, objDefObject.IppAuthentication.Enable) = False Then
                setErrorItem(Define.Constant.Fixed.IPP.IppAuthentication_Enable)
            End If
            If objCheckObject.IppAuthentication.IsEnable Then
                If chkDefineItem(objCheckObject.IppAuthentication.AuthenticationType, objDefObject.IppAuthentication.AuthenticationType) = False Then
                    setErrorItem(Define.Constant.Fixed.IPP.IppAuthentication_AuthenticationType)
                End If
                ' Only these three authentication types lead to credential checks. Any other type
                ' skips UserAuthLogin, UserName and Password, while Realm and ExpirationDate are
                ' still checked whenever authentication is enabled.
                If objCheckObject.IppAuthentication.AuthenticationType = "Basic" _
                    OrElse objCheckObject.IppAuthentication.AuthenticationType = "Digest" _
                    OrElse objCheckObject.IppAuthentication.AuthenticationType = "DigestSha2" Then
                    If chkDefineItem(objCheckObject.IppAuthentication.UserAuthLogin, objDefObject.IppAuthentication.UserAuthLogin) = False Then
                        setErrorItem(Define.Constant.Fixed.IPP.IppAuthentication_UserAuthLogin)
                    End If
                    ' UserName is checked only when user-auth sync is off. Password additionally
                    ' requires IsPasswordEnable, so with sync on neither is checked.
                    If objCheckObject.IppAuthentication.IsUserAuthSyncEnable = False Then
                        If chkDefineItem(objCheckObject.IppAuthentication.UserName, objDefObject.IppAuthentication.UserName) = False Then
                            setErrorItem(Define.Constant.Fixed.IPP.IppAuthentication_UserName)
                        End If
                        If objCheckObject.IppAuthentication.IsPasswordEnable Then
                            If chkDefineItem(objCheckObject.IppAuthentication.Password, objDefObject.IppAuthentication.Password) = False Then
                                setErrorItem(Define.Constant.Fixed.IPP.IppAuthentication_Password)
                            End If
                        End If
                    End If
                End If
                If chkDefineItem(objCheckObject.IppAuthentication.Realm, objDefObject.IppAuthentication.Realm) = False Then
                    setErrorItem(Define.Constant.Fixed.IPP.IppAuthentication_Realm)
                End If
                If chkDefineItem(objCheckObject.IppAuthentication.ExpirationDate, objDefObject.IppAuthentication.ExpirationDate) = False Then
                    setErrorItem(Define.Constant.Fixed.IPP.IppAuthentication_ExpirationDate)
                End If
            End If
            ' A missing list is treated as size "0". It passes only if the definition's ArraySize
            ' accepts "0", and no element checks follow.
            If objCheckObject.OperationList Is Nothing Then
                If chkDefineItem("0", objDefObject.OperationList.ArraySize) = False Then
                    setErrorItem(Define.Constant.Fixed.IPP.OperationList_ArraySize)
                End If
            Else
                ' Count is compared as a string. For example, three operations are checked against
                ' ArraySize with "3". On a mismatch, only the size error is recorded and
                ' per-element checks are skipped.
                If chkDefineItem(objCheckObject.OperationList.Count.ToString(), objDefObject.OperationList.ArraySize) = False Then
                    setErrorItem(Define.Constant.Fixed.IPP.OperationList_ArraySize)
                Else
                    For i As Integer = 0 To objCheckObject.OperationList.Count - 1
                        ' Every element is checked against the same single Operation definition,
                        ' not a per-index one.
                        If chkDefineItem(objCheckObject.OperationList.Item(i).Index, objDefObject.OperationList.Operation.Index) = False Then
                            ' The element position is stored just before recording the error. It
                            ' is never reset here, so after the loop it holds the index of the
                            ' last failing element.
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Define.Constant.Fixed.IPP.OperationList_Operation_Index)
                        End If
                        If chkDefineItem(objCheckObject.OperationList.Item(i).Type, objDefObject.OperationList.Operation.Type) = False Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Define.Constant.Fixed.IPP.OperationList_Operation_Type)
                        End If
                        If chkDefineItem(objCheckObject.OperationList.Item(i).Enable, objDefObject.OperationList.Operation.Enable) = False Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Define.Constant.Fixed.IPP.OperationList_Operation_Enable)
                        End If
                    Next
                End If
            End If

            ' Because the list was cleared on entry, any entry here came from this call's checks.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            Else
                Return True
            End If
        End Function
    End Class
End Namespace
