' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template (host interface library): the
' setting templates the host keeps and lends to a plugin's screens.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

    <Serializable()>
    Public Class CTemplate
        Public Function Copy() As CTemplate
            Return CType(Library.CDeepCopy.Copy(Me), CTemplate)
        End Function
    End Class
End Namespace
