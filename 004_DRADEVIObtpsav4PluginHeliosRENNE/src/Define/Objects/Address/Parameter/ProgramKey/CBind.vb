' Holds three definition items, AutoInfo, Direction and Value, each created by its initializer.
' Copy rebuilds the object from each item's Copy. Equals checks the items in that same order and
' returns False at the first one that differs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' Definition items of Bind (limits read by Validater from the definition file).
    ''' </summary>
    Public Class CBind
        Public Property AutoInfo As New CDefineItem
        Public Property Direction As New CDefineItem
        Public Property Value As New CDefineItem

        Public Function Copy() As CBind
            Dim objCopy As New CBind
            objCopy.AutoInfo = Me.AutoInfo.Copy()
            objCopy.Direction = Me.Direction.Copy()
            objCopy.Value = Me.Value.Copy()
            Return objCopy
        End Function

        ''' <summary>
        ''' objInfo must not be Nothing, since its AutoInfo is read right away.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CBind) As Boolean
            If Me.AutoInfo.Equals(objInfo.AutoInfo) = False Then Return False
            If Me.Direction.Equals(objInfo.Direction) = False Then Return False
            If Me.Value.Equals(objInfo.Value) = False Then Return False
            Return True
        End Function
    End Class
End Namespace
