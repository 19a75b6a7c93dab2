' Stand-in for the maker's converters DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V20toV751 and
' V50toV751: single items of the older formats (clipboard entries, templates) put into V751 items.
' Each call makes a new V751 item (an address entry from scratch; user, department and
' authentication settings from a copy of the item passed in, so what the source lacks is kept),
' hands it back through the by-reference argument (callers reuse one variable for many rows) and
' returns it; the same-named members of the source are copied into it (CSameNameCopy).
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V20toV751.Address
    Public NotInheritable Class CAbbr
        Public Shared Function ConvertItem(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr
            target = New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CAbbr
            CSameNameCopy.CopyInto(source, target)
            Return target
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth
    Public NotInheritable Class CTrack
        Public Shared Sub ConvertTrackSetting(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting)
            target = If(target Is Nothing, New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting, target.Copy())
            CSameNameCopy.CopyInto(source, target)
        End Sub
    End Class

    Public NotInheritable Class CAuthSetting
        ''' <summary>The authentication settings of a template; on a mono machine the colour
        ''' settings stay as the item passed in had them.</summary>
        Public Shared Function ConvertItem(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting
            Dim userAndTrack As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CUserAndTrack = If(target Is Nothing, Nothing, target.UserAndTrack)
            target = If(target Is Nothing, New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting, target.Copy())
            CSameNameCopy.CopyInto(source, target)
            If isMonoMachine AndAlso userAndTrack IsNot Nothing Then target.UserAndTrack = userAndTrack
            Return target
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity.V50toV751.UserAuth
    Public NotInheritable Class CUser
        ''' <summary>A user's settings of a V50 template into V751 user settings; on a mono machine
        ''' the colour limits stay as the item passed in had them.</summary>
        Public Shared Sub ConvertAuthUserSetting(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthUserSetting, ByVal appOption As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption, ByVal isMonoMachine As Boolean)
            Dim before As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint = If(target Is Nothing, Nothing, target.ColorPrint)
            target = If(target Is Nothing, New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CAuthUserSetting, target.Copy())
            CSameNameCopy.CopyInto(source, target)
            If isMonoMachine AndAlso before IsNot Nothing Then target.ColorPrint = before
        End Sub
    End Class

    Public NotInheritable Class CTrack
        ''' <summary>A department of a V50 template into a V751 department; on a mono machine the
        ''' colour limits stay as the item passed in had them.</summary>
        Public Shared Function ConvertItem(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo, ByVal isMonoMachine As Boolean) As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo
            Dim setting As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting = If(target Is Nothing, Nothing, target.TrackSetting)
            target = If(target Is Nothing, New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo, target.Copy())
            CSameNameCopy.CopyInto(source, target)
            If isMonoMachine AndAlso setting IsNot Nothing Then target.TrackSetting.ColorPrint = setting.ColorPrint
            Return target
        End Function

        Public Shared Sub ConvertTrackSetting(ByVal source As Object, ByRef target As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting, ByVal isMonoMachine As Boolean)
            Dim before As Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CColorPrint = If(target Is Nothing, Nothing, target.ColorPrint)
            target = If(target Is Nothing, New Global.DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter.CTrackSetting, target.Copy())
            CSameNameCopy.CopyInto(source, target)
            If isMonoMachine AndAlso before IsNot Nothing Then target.ColorPrint = before
        End Sub
    End Class
End Namespace
