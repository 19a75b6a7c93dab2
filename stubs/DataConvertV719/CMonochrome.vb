' Stand-in for the maker's converters DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity: AllToMonochrom
' (department settings made fit for a monochrome machine: every colour setting under a department
' is put back to its default) and V50toV719 user settings (same-named copy).
Imports System.Reflection
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.AllToMonochrom.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Sub UpdateCollection(ByVal tracks As V719.Device.UserAuth.CTrackInfoCollection, ByVal appOption As CAppOption)
            If tracks Is Nothing Then Return
            For Each t As V719.Device.UserAuth.CTrackInfo In tracks
                ResetColour(t)
            Next
        End Sub

        Friend Shared Sub ResetColourOf(ByVal o As Object)
            ResetColour(o)
        End Sub

        Private Shared Sub ResetColour(ByVal o As Object)
            If o Is Nothing Then Return
            Dim fresh As Object = Activator.CreateInstance(o.GetType())
            For Each p As MemberInfo In V719.CDataObjectUtil.ValueMembers(o.GetType())
                If p.Name.IndexOf("Color", StringComparison.OrdinalIgnoreCase) >= 0 Then
                    V719.CDataObjectUtil.SetValueOf(p, o, V719.CDataObjectUtil.ValueOf(p, fresh))
                ElseIf TypeOf V719.CDataObjectUtil.ValueOf(p, o) Is V719.CDataObject Then
                    ResetColour(V719.CDataObjectUtil.ValueOf(p, o))
                End If
            Next
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.AllToMonochrom.UserAuth
    Public NotInheritable Class CUser
        Public Shared Sub UpdateCollection(ByVal users As V719.Device.UserAuth.CUserInfoCollection, ByVal appOption As CAppOption)
            If users Is Nothing Then Return
            For Each u As V719.Device.UserAuth.CUserInfo In users
                CTrack.ResetColourOf(u)
            Next
        End Sub
    End Class
End Namespace
