' Groups three CDefineItem settings, Enable, Direction and Value, and provides Copy and Equals
' over exactly these three.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CHorizontal
    Private myEnable As New CDefineItem
    Private myDirection As New CDefineItem
    Private myValue As New CDefineItem

    Public Property Enable As CDefineItem
        Get
            Return myEnable
        End Get
        Set(value As CDefineItem)
            myEnable = value
        End Set
    End Property
    Public Property Direction As CDefineItem
        Get
            Return myDirection
        End Get
        Set(value As CDefineItem)
            myDirection = value
        End Set
    End Property
    Public Property Value As CDefineItem
        Get
            Return myValue
        End Get
        Set(value As CDefineItem)
            myValue = value
        End Set
    End Property

    ''' <summary>
    ''' All three items are assigned to the new object as they are; no nested Copy is called,
    ''' because every member is a CDefineItem.
    ''' </summary>
    Public Function Copy() As CHorizontal
        Dim cls As New CHorizontal()
        cls.Enable = Enable
        cls.Direction = Direction
        cls.Value = Value

        Return cls
    End Function
    ''' <summary>
    ''' Compares Enable, then Direction, then Value, and stops at the first difference; passing
    ''' Nothing as objInfo throws NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CHorizontal) As Boolean
        If Not Enable.Equals(objInfo.Enable) Then
            Return False
        End If
        If Not Direction.Equals(objInfo.Direction) Then
            Return False
        End If
        If Not Value.Equals(objInfo.Value) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
