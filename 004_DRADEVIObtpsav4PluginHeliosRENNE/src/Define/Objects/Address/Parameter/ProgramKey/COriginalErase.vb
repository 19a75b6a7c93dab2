' Holds six CDefineItem settings, each behind a plain get/set property over a private field. Every
' field is filled by its initializer, so a new instance already has a value in each slot, and Copy
' and Equals can run before any setter is called. Copy builds a new instance from the current
' property values. Equals compares the six properties pairwise in declaration order.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class COriginalErase
    ''' <summary>
    ''' The setters store whatever they receive with no check, so Nothing can end up in any of these
    ''' six fields. A Nothing here makes Equals throw a NullReferenceException when it reaches that
    ''' member.
    ''' </summary>
    Private myFrameErase As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myCenter As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myTop As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myBottom As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myLeft As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myRight As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property FrameErase() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myFrameErase
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myFrameErase = value
        End Set
    End Property

    Public Property Center() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myCenter
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myCenter = value
        End Set
    End Property

    Public Property Top() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myTop
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myTop = value
        End Set
    End Property

    Public Property Bottom() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myBottom
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myBottom = value
        End Set
    End Property

    Public Property Left() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myLeft
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myLeft = value
        End Set
    End Property

    Public Property Right() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myRight
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myRight = value
        End Set
    End Property


    ''' <summary>
    ''' The field initializers above run as part of this constructor, so its body needs nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Each of the six CDefineItem values is assigned to the new instance as it stands, with no
    ''' Copy call on it. There is no nested object in this class that goes through its own Copy.
    ''' </summary>
    Public Function Copy() As COriginalErase
        Return New COriginalErase With {
            .FrameErase = Me.FrameErase,
            .Center = Me.Center,
            .Top = Me.Top,
            .Bottom = Me.Bottom,
            .Left = Me.Left,
            .Right = Me.Right
        }
    End Function

    ''' <summary>
    ''' Checks FrameErase, Center, Top, Bottom, Left and Right in that order, each through its own
    ''' Equals, and returns False at the first pair that differs. For example, if only Left differs,
    ''' the first four checks pass and the fifth returns False without reading Right. objInfo must
    ''' not be Nothing, because its properties are read directly. This is Overloads rather than
    ''' Overrides, so a call made through an Object reference still goes to Object.Equals.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As COriginalErase) As Boolean
        If FrameErase.Equals(objInfo.FrameErase) = False Then
            Return False
        End If
        If Center.Equals(objInfo.Center) = False Then
            Return False
        End If
        If Top.Equals(objInfo.Top) = False Then
            Return False
        End If
        If Bottom.Equals(objInfo.Bottom) = False Then
            Return False
        End If
        If Left.Equals(objInfo.Left) = False Then
            Return False
        End If
        If Right.Equals(objInfo.Right) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
