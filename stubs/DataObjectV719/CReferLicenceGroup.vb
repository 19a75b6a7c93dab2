' Stand-in for DRADEVIO.bt.psa.v4.DataObjectV719 (data object library): the members Sdk2Com's
' version conversion (002 DataConvert) reads and that 004 does not use.
Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter

    ''' <summary>A reference-permission group as the V719 conversion reads it.</summary>
    <Serializable()> Public Class CReferLicenceGroup
        Public ReferGroupNo As String = ""
        Public ReferGroupName As String = ""
        Public ReferPossibleLevel As String = ""
    End Class
End Namespace
