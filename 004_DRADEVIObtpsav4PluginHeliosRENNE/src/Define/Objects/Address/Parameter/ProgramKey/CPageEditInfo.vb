' Aggregates four nested objects, COhpInterleaving, CInterSheet, CChapter and CInsertImage, and
' has no CDefineItem members of its own. Copy and Equals delegate entirely to each nested type's
' Copy and Equals, so each of those four types must provide both methods.
Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CPageEditInfo
    Private myOhpInterleaving As New COhpInterleaving
    Private myInterSheet As New CInterSheet
    Private myChapter As New CChapter
    Private myInsertImage As New CInsertImage

    Public Property OhpInterleaving() As COhpInterleaving
        Get
            Return Me.myOhpInterleaving
        End Get
        Set(ByVal value As COhpInterleaving)
            Me.myOhpInterleaving = value
        End Set
    End Property

    Public Property InterSheet() As CInterSheet
        Get
            Return Me.myInterSheet
        End Get
        Set(ByVal value As CInterSheet)
            Me.myInterSheet = value
        End Set
    End Property

    Public Property Chapter() As CChapter
        Get
            Return Me.myChapter
        End Get
        Set(ByVal value As CChapter)
            Me.myChapter = value
        End Set
    End Property

    Public Property InsertImage() As CInsertImage
        Get
            Return Me.myInsertImage
        End Get
        Set(ByVal value As CInsertImage)
            Me.myInsertImage = value
        End Set
    End Property


    Public Sub New()

    End Sub

    ''' <summary>
    ''' Every member goes through its own Copy(), so none of the four may be Nothing. A Nothing
    ''' member throws a NullReferenceException before the new instance exists.
    ''' </summary>
    Public Function Copy() As CPageEditInfo
        Return New CPageEditInfo With {
            .OhpInterleaving = Me.OhpInterleaving.Copy(),
            .InterSheet = Me.InterSheet.Copy(),
            .Chapter = Me.Chapter.Copy(),
            .InsertImage = Me.InsertImage.Copy()
        }
    End Function

    ''' <summary>
    ''' Checks in the order OhpInterleaving, InterSheet, Chapter, InsertImage, and returns False at
    ''' the first nested object whose own Equals reports a difference. objInfo must not be Nothing.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CPageEditInfo) As Boolean
        If OhpInterleaving.Equals(objInfo.OhpInterleaving) = False Then
            Return False
        End If
        If InterSheet.Equals(objInfo.InterSheet) = False Then
            Return False
        End If
        If Chapter.Equals(objInfo.Chapter) = False Then
            Return False
        End If
        If InsertImage.Equals(objInfo.InsertImage) = False Then
            Return False
        End If
        Return True
    End Function
End Class
End Namespace
