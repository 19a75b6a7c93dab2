' Describes footer content as a CharacterString item plus five sub-objects, each created by its
' field initializer. The distribution-number, date-time, serial-number and job-number types each
' wrap a single Enable item. Copy assigns CharacterString directly and rebuilds every sub-object
' through its own Copy. Equals compares the six members in declaration order and returns False at
' the first difference.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CFooter
    Private myCharacterString As New CDefineItem
    ''' <summary>
    ''' Sub-object fields begin here, and each has its own Copy and Equals, which the Copy and
    ''' Equals below call.
    ''' </summary>
    Private myDistributionNumber As New CHeaderFooterDistributionNumber
    Private myDateTime As New CHeaderFooterDateTime
    Private myUserTrackName As New CHeaderFooterUserTrackName
    Private mySerialNumber As New CHeaderFooterSerialNumber
    Private myJobNumber As New CHeaderFooterJobNumber


    Public Property CharacterString() As CDefineItem
        Get
            Return (myCharacterString)
        End Get
        Set(ByVal value As CDefineItem)
            myCharacterString = value
        End Set
    End Property

    Public Property DistributionNumber() As CHeaderFooterDistributionNumber
        Get
            Return (myDistributionNumber)
        End Get
        Set(ByVal value As CHeaderFooterDistributionNumber)
            myDistributionNumber = value
        End Set
    End Property

    Public Property DateTime() As CHeaderFooterDateTime
        Get
            Return (myDateTime)
        End Get
        Set(ByVal value As CHeaderFooterDateTime)
            myDateTime = value
        End Set
    End Property

    Public Property UserTrackName() As CHeaderFooterUserTrackName
        Get
            Return (myUserTrackName)
        End Get
        Set(ByVal value As CHeaderFooterUserTrackName)
            myUserTrackName = value
        End Set
    End Property

    Public Property SerialNumber() As CHeaderFooterSerialNumber
        Get
            Return (mySerialNumber)
        End Get
        Set(ByVal value As CHeaderFooterSerialNumber)
            mySerialNumber = value
        End Set
    End Property

    Public Property JobNumber() As CHeaderFooterJobNumber
        Get
            Return (myJobNumber)
        End Get
        Set(ByVal value As CHeaderFooterJobNumber)
            myJobNumber = value
        End Set
    End Property


    ''' <summary>
    ''' Only CharacterString is assigned as is, and the five sub-objects come from their own Copy
    ''' methods. The distribution-number, date-time, serial-number and job-number Copy methods in
    ''' turn assign their Enable item directly, so if CDefineItem is a reference type, items end up
    ''' shared at both levels.
    ''' </summary>
    Public Function Copy() As CFooter
        Dim objInfo As New CFooter
        objInfo.CharacterString = Me.CharacterString
        objInfo.DistributionNumber = Me.DistributionNumber.Copy
        objInfo.DateTime = Me.DateTime.Copy
        objInfo.UserTrackName = Me.UserTrackName.Copy
        objInfo.SerialNumber = Me.SerialNumber.Copy
        objInfo.JobNumber = Me.JobNumber.Copy
        Return (objInfo)
    End Function

    ''' <summary>
    ''' Passing Nothing raises NullReferenceException at the CharacterString check. Each sub-object
    ''' comparison goes to that type's Equals, which for the Enable-only types compares just Enable.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFooter) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.CharacterString.Equals(objInfo.CharacterString) = False) Then
            Return (False)

        End If

        If (Me.DistributionNumber.Equals(objInfo.DistributionNumber) = False) Then
            Return (False)

        End If

        If (Me.DateTime.Equals(objInfo.DateTime) = False) Then
            Return (False)

        End If

        If (Me.UserTrackName.Equals(objInfo.UserTrackName) = False) Then
            Return (False)

        End If

        If (Me.SerialNumber.Equals(objInfo.SerialNumber) = False) Then
            Return (False)

        End If

        If (Me.JobNumber.Equals(objInfo.JobNumber) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class
End Namespace
