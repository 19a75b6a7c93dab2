' Holds ten CDefineItem settings and one nested CPositionAdjust, each behind a plain get/set
' property with no validation. Nothing here makes one member depend on another, so Enable does not
' gate the others in Copy or Equals. Both methods walk the members in declaration order. The
' nested CPositionAdjust is the only member that goes through its own Copy and Equals, and these
' in turn reach its Horizontal and Vertical parts.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CPageStamp
    ''' <summary>
    ''' Each field is filled by its initializer, including the CPositionAdjust. That object's own
    ''' initializers create its Horizontal and Vertical objects, so a new CPageStamp is fully
    ''' populated without any setter call.
    ''' </summary>
    Private myEnable As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myType As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myStartPage As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myStartChapter As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myPosition As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    ''' <summary>
    ''' This is the only nested object in the class. Copy calls its Copy and Equals calls its
    ''' Equals, and both forward in turn to CHorizontal and CVertical.
    ''' </summary>
    Private myPositionAdjust As New CPositionAdjust
    Private myStampCover As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myStampCopyInsert As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myStampBlankPageInsert As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myColor As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
    Private myCharacterPoint As New DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem

    Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myEnable
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myEnable = value
        End Set
    End Property

    Public Property Type() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myType
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myType = value
        End Set
    End Property

    Public Property StartPage() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myStartPage
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myStartPage = value
        End Set
    End Property

    Public Property StartChapter() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myStartChapter
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myStartChapter = value
        End Set
    End Property

    Public Property Position() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myPosition
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myPosition = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores whatever it receives. Storing Nothing here makes both Copy and Equals
    ''' throw, because each calls a method on this value.
    ''' </summary>
    Public Property PositionAdjust() As CPositionAdjust
        Get
            Return Me.myPositionAdjust
        End Get
        Set(ByVal value As CPositionAdjust)
            Me.myPositionAdjust = value
        End Set
    End Property

    Public Property StampCover() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myStampCover
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myStampCover = value
        End Set
    End Property

    Public Property StampCopyInsert() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myStampCopyInsert
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myStampCopyInsert = value
        End Set
    End Property

    Public Property StampBlankPageInsert() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myStampBlankPageInsert
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myStampBlankPageInsert = value
        End Set
    End Property

    Public Property Color() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myColor
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myColor = value
        End Set
    End Property

    Public Property CharacterPoint() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return Me.myCharacterPoint
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter.CDefineItem)
            Me.myCharacterPoint = value
        End Set
    End Property


    ''' <summary>
    ''' The eleven field initializers run as part of this constructor, so its body needs nothing.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The ten CDefineItem members are assigned as they stand. PositionAdjust alone is passed
    ''' through CPositionAdjust.Copy, which builds a new CPositionAdjust from Horizontal.Copy() and
    ''' Vertical.Copy(). No setter here reads another member, so the order of assignments in the
    ''' initializer does not change the result.
    ''' </summary>
    Public Function Copy() As CPageStamp
        Return New CPageStamp With {
            .Enable = Me.Enable,
            .Type = Me.Type,
            .StartPage = Me.StartPage,
            .StartChapter = Me.StartChapter,
            .Position = Me.Position,
            .PositionAdjust = Me.PositionAdjust.Copy(),
            .StampCover = Me.StampCover,
            .StampCopyInsert = Me.StampCopyInsert,
            .StampBlankPageInsert = Me.StampBlankPageInsert,
            .Color = Me.Color,
            .CharacterPoint = Me.CharacterPoint
        }
    End Function

    ''' <summary>
    ''' Compares the eleven members in declaration order and returns False at the first difference,
    ''' so a later member is never examined once an earlier one differs. For example, two stamps
    ''' that match on Enable, Type, StartPage, StartChapter and Position but differ in the Vertical
    ''' part of PositionAdjust return False at the sixth check. By then, CPositionAdjust.Equals has
    ''' found Horizontal equal and Vertical unequal. objInfo must not be Nothing. Because this is
    ''' Overloads, code holding an Object reference reaches Object.Equals instead.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPageStamp) As Boolean
        If Enable.Equals(objInfo.Enable) = False Then
            Return False
        End If
        If Type.Equals(objInfo.Type) = False Then
            Return False
        End If
        If StartPage.Equals(objInfo.StartPage) = False Then
            Return False
        End If
        If StartChapter.Equals(objInfo.StartChapter) = False Then
            Return False
        End If
        If Position.Equals(objInfo.Position) = False Then
            Return False
        End If
        ' Delegates to CPositionAdjust.Equals, which compares Horizontal and then Vertical. The
        ' PositionAdjust of both instances must not be Nothing.
        If PositionAdjust.Equals(objInfo.PositionAdjust) = False Then
            Return False
        End If
        If StampCover.Equals(objInfo.StampCover) = False Then
            Return False
        End If
        If StampCopyInsert.Equals(objInfo.StampCopyInsert) = False Then
            Return False
        End If
        If StampBlankPageInsert.Equals(objInfo.StampBlankPageInsert) = False Then
            Return False
        End If
        If Color.Equals(objInfo.Color) = False Then
            Return False
        End If
        If CharacterPoint.Equals(objInfo.CharacterPoint) = False Then
            Return False
        End If
        ' Reached only when all eleven comparisons have succeeded.
        Return True
    End Function
End Class
End Namespace
