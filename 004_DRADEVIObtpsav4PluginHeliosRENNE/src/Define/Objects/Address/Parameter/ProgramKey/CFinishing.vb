' Groups finishing settings: four CDefineItem members plus CStaple, CPunch, CFolding and
' CBindCreate sub-objects, each created by its field initializer. Copy assigns the four
' CDefineItem members as they are and builds the four sub-objects through their own Copy methods,
' so the nested objects in the result are whatever those methods return. Equals checks the eight
' members in declaration order, delegating to each member's Equals, and returns False at the first
' difference.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CFinishing
    Private myOffset As New CDefineItem
    Private myCrossSort As New CDefineItem
    Private myOffsetBetweenJobs As New CDefineItem
    Private myFace As New CDefineItem
    ''' <summary>
    ''' From here on the fields are composite types with their own Copy and Equals, which Copy and
    ''' Equals below call. The CFolding pair compares Enable and Type.
    ''' </summary>
    Private myStaple As New CStaple
    Private myPunch As New CPunch
    Private myFolding As New CFolding
    Private myBindCreate As New CBindCreate


    Public Property Offset() As CDefineItem
        Get
            Return (myOffset)
        End Get
        Set(ByVal value As CDefineItem)
            myOffset = value
        End Set
    End Property

    Public Property CrossSort() As CDefineItem
        Get
            Return (myCrossSort)
        End Get
        Set(ByVal value As CDefineItem)
            myCrossSort = value
        End Set
    End Property

    Public Property OffsetBetweenJobs() As CDefineItem
        Get
            Return (myOffsetBetweenJobs)
        End Get
        Set(ByVal value As CDefineItem)
            myOffsetBetweenJobs = value
        End Set
    End Property

    Public Property Face() As CDefineItem
        Get
            Return (myFace)
        End Get
        Set(ByVal value As CDefineItem)
            myFace = value
        End Set
    End Property

    Public Property Staple() As CStaple
        Get
            Return (myStaple)
        End Get
        Set(ByVal value As CStaple)
            myStaple = value
        End Set
    End Property

    Public Property Punch() As CPunch
        Get
            Return (myPunch)
        End Get
        Set(ByVal value As CPunch)
            myPunch = value
        End Set
    End Property

    Public Property Folding() As CFolding
        Get
            Return (myFolding)
        End Get
        Set(ByVal value As CFolding)
            myFolding = value
        End Set
    End Property

    Public Property BindCreate() As CBindCreate
        Get
            Return (myBindCreate)
        End Get
        Set(ByVal value As CBindCreate)
            myBindCreate = value
        End Set
    End Property

    ''' <summary>
    ''' The fresh members made by New CFinishing are replaced right away. Only Staple, Punch,
    ''' Folding and BindCreate pass through Copy, so if CDefineItem is a reference type, the two
    ''' objects share their first four items.
    ''' </summary>
    Public Function Copy() As CFinishing
        Dim objInfo As New CFinishing
        objInfo.Offset = Me.Offset
        objInfo.CrossSort = Me.CrossSort
        objInfo.OffsetBetweenJobs = Me.OffsetBetweenJobs
        objInfo.Face = Me.Face
        objInfo.Staple = Me.Staple.Copy
        objInfo.Punch = Me.Punch.Copy
        ' CFolding.Copy itself assigns Enable and Type directly, so those items follow the same
        ' sharing as the CDefineItem members here.
        objInfo.Folding = Me.Folding.Copy
        objInfo.BindCreate = Me.BindCreate.Copy
        Return (objInfo)
    End Function

    ''' <summary>
    ''' A Nothing argument throws NullReferenceException at the Offset check; otherwise the result
    ''' is True only when all eight comparisons succeed. Being an Overloads with a typed parameter,
    ''' it is used only when the argument is statically a CFinishing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFinishing) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Offset.Equals(objInfo.Offset) = False) Then
            Return (False)

        End If

        If (Me.CrossSort.Equals(objInfo.CrossSort) = False) Then
            Return (False)

        End If

        If (Me.OffsetBetweenJobs.Equals(objInfo.OffsetBetweenJobs) = False) Then
            Return (False)

        End If

        If (Me.Face.Equals(objInfo.Face) = False) Then
            Return (False)

        End If

        If (Me.Staple.Equals(objInfo.Staple) = False) Then
            Return (False)

        End If

        If (Me.Punch.Equals(objInfo.Punch) = False) Then
            Return (False)

        End If

        ' Delegates to CFolding.Equals, which compares Enable first and then Type.
        If (Me.Folding.Equals(objInfo.Folding) = False) Then
            Return (False)

        End If

        If (Me.BindCreate.Equals(objInfo.BindCreate) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class
End Namespace
