' Pairs an Enable item with a Mode item, both CDefineItem values; Copy assigns them as they are,
' and Equals compares them in that order.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CImageTrimming
    Private myEnable As New CDefineItem
    Private myMode As New CDefineItem
    Public Property Enable As CDefineItem
        Get
            Return myEnable
        End Get
        Set(value As CDefineItem)
            myEnable = value
        End Set
    End Property
    Public Property Mode As CDefineItem
        Get
            Return myMode
        End Get
        Set(value As CDefineItem)
            myMode = value
        End Set
    End Property

    Public Function Copy() As CImageTrimming
        Dim cls As New CImageTrimming()
        cls.Enable = Enable
        cls.Mode = Mode
        Return cls
    End Function
    ''' <summary>
    ''' Returns True only when both Enable and Mode match by CDefineItem's Equals. Mode is not
    ''' examined once Enable differs, and passing Nothing as objInfo throws NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CImageTrimming) As Boolean
        If Not Enable.Equals(objInfo.Enable) Then
            Return False
        End If
        If Not Mode.Equals(objInfo.Mode) Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
