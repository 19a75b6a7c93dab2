' Describes the default for the RegAppList setting as one required CDefineItem whose MaxLength is
' "16", with Copy and Equals to duplicate and compare it.
Namespace Define.Objects.DevicePermanentSetting

    ''' <summary>
    ''' CRegAppListDefault
    ''' GP.LimitMode.RegAppList - 半角数字　0000〜9999
    ''' </summary>
    ''' <remarks>0000〜9999
    ''' </remarks>
    Public Class CRegAppListDefault

        ' RegAppList
        Private myRegAppList As Defines.Parameter.CDefineItem

        Public Property RegAppList As Defines.Parameter.CDefineItem
            Get
                Return myRegAppList
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myRegAppList = value
            End Set
        End Property

        ''' <summary>
        ''' Only a newly built instance gets these limits; Copy replaces the item with the source's
        ''' own copy, so a copy carries whatever limits the source item holds.
        ''' </summary>
        Public Sub New()
            myRegAppList = New Defines.Parameter.CDefineItem
            myRegAppList.MaxLength = "16"
            myRegAppList.Necessary = True
        End Sub
        Public Function Copy() As CRegAppListDefault
            Return New CRegAppListDefault() With {.RegAppList = Me.RegAppList.Copy}
        End Function

        Public Overloads Function Equals(objInfo As CRegAppListDefault) As Boolean
            If Not Me.RegAppList.Equals(objInfo.RegAppList) Then Return False
            Return True
        End Function

    End Class

End Namespace
