' Stand-in for DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AbstractDevicePlugin (host interface library):
' the host's capability question per model, which plugin 001 answers
' (CIT6Ph233Plugin.CanOperateFunction(func, sysOid)).
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

    Partial Public MustInherit Class AbstractDevicePlugin

        ''' <summary>Whether the plugin can do a host function for the model sysOid; by default as for any model.</summary>
        Public Overridable Function CanOperateFunction(ByVal _func As CEnumDefine.EFunction, ByVal sysOid As String) As Boolean
            Return CanOperateFunction(_func)
        End Function

    End Class
End Namespace
