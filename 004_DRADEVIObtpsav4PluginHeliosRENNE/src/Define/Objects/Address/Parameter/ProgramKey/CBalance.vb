' Groups the yellow, magenta, cyan and black definition items, each its own CDefineItem from the
' initializer. Copy and Equals walk the four in the same order. Equals returns False at the first
' component that differs, so a Cyan mismatch is found only after Yellow and Magenta have passed.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of Balance (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CBalance
        Public Property Yellow As New CDefineItem
        Public Property Magenta As New CDefineItem
        Public Property Cyan As New CDefineItem
        Public Property Black As New CDefineItem

        Public Function Copy() As CBalance
            Dim objCopy As New CBalance
            objCopy.Yellow = Me.Yellow.Copy()
            objCopy.Magenta = Me.Magenta.Copy()
            objCopy.Cyan = Me.Cyan.Copy()
            objCopy.Black = Me.Black.Copy()
            Return objCopy
        End Function

        Public Overloads Function Equals(ByVal objInfo As CBalance) As Boolean
            If Me.Yellow.Equals(objInfo.Yellow) = False Then Return False
            If Me.Magenta.Equals(objInfo.Magenta) = False Then Return False
            If Me.Cyan.Equals(objInfo.Cyan) = False Then Return False
            If Me.Black.Equals(objInfo.Black) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
