' Holds front-cover settings as three CDefineItem members, Enable, Insertion and PaperSource, each
' created by a field initializer. Copy moves all three items onto a new instance without calling
' Copy on them, and Equals compares them in declaration order, returning False at the first that
' differs.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CFrontCover
    Private myEnable As New CDefineItem
    Private myInsertion As New CDefineItem
    Private myPaperSource As New CDefineItem


    Public Property Enable() As CDefineItem
        Get
            Return (myEnable)
        End Get
        Set(ByVal value As CDefineItem)
            myEnable = value
        End Set
    End Property

    Public Property Insertion() As CDefineItem
        Get
            Return (myInsertion)
        End Get
        Set(ByVal value As CDefineItem)
            myInsertion = value
        End Set
    End Property

    Public Property PaperSource() As CDefineItem
        Get
            Return (myPaperSource)
        End Get
        Set(ByVal value As CDefineItem)
            myPaperSource = value
        End Set
    End Property


    Public Function Copy() As CFrontCover
        Dim objInfo As New CFrontCover
        objInfo.Enable = Me.Enable
        objInfo.Insertion = Me.Insertion
        objInfo.PaperSource = Me.PaperSource
        Return (objInfo)
    End Function

    ''' <summary>
    ''' A Nothing argument throws NullReferenceException when objInfo.Enable is read. The result is
    ''' True only if all three items match.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFrontCover) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Enable.Equals(objInfo.Enable) = False) Then
            Return (False)

        End If

        If (Me.Insertion.Equals(objInfo.Insertion) = False) Then
            Return (False)

        End If

        If (Me.PaperSource.Equals(objInfo.PaperSource) = False) Then
            Return (False)

        End If

        ' Reached only after Enable, Insertion and PaperSource have all matched.
        Return (True)
    End Function

End Class
End Namespace
