' Wraps a single CDefineItem, stored in myReusableTime and exposed as ReusableTimeV2, using the
' same construct, Copy and typed Equals pattern as the other setting classes.
Namespace Define.Objects.Auth.Parameter.AuthSetting

    Public Class CActiveDirectoryTicket
        Private myReusableTime As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

        ''' <summary>
        ''' The public name differs from the field name, so callers, and object initializers such as
        ''' the one in Copy, must use ReusableTimeV2.
        ''' </summary>
        Public Property ReusableTimeV2() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return (myReusableTime)
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
                myReusableTime = Value
            End Set
        End Property

        Public Sub New()
            myReusableTime = New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        Public Function Copy() As CActiveDirectoryTicket
            ' The item is handed over as it is, not through CDefineItem.Copy, and it replaces the
            ' one the constructor created.
            Return New CActiveDirectoryTicket With {.ReusableTimeV2 = ReusableTimeV2}
        End Function

        Public Overloads Function Equals(ByVal objInfo As CActiveDirectoryTicket) As Boolean
            ' Returns False only when CDefineItem's Equals reports a difference. objInfo must not
            ' be Nothing.
            If Not ReusableTimeV2.Equals(objInfo.ReusableTimeV2) Then
                Return (False)
            End If

            Return (True)
        End Function
    End Class
End Namespace
