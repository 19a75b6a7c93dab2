' Describes the definition items of one fax sender entry: Index, Entry and Name. Copy rebuilds the
' three from their own Copy calls. The typed Equals compares them in that order and stops at the
' first difference.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DevicePermanentSetting.Parameter.Fax
    ''' <summary>
    ''' Definition items of FaxSenderInfo (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CFaxSenderInfo
        Public Property Index As New CDefineItem
        Public Property Entry As New CDefineItem
        Public Property Name As New CDefineItem

        Public Function Copy() As CFaxSenderInfo
            Dim objCopy As New CFaxSenderInfo
            objCopy.Index = Me.Index.Copy()
            objCopy.Entry = Me.Entry.Copy()
            objCopy.Name = Me.Name.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing. An argument typed Object reaches Object.Equals instead of
        ''' this overload.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CFaxSenderInfo) As Boolean
            If Me.Index.Equals(objInfo.Index) = False Then Return False
            If Me.Entry.Equals(objInfo.Entry) = False Then Return False
            If Me.Name.Equals(objInfo.Name) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
