' Defines four small classes, used by CFooter as sub-objects, and each wraps one Enable item of
' type CDefineItem. They share the same shape: a field initializer creates the item, Copy builds a
' new instance and assigns that item to it directly, and Equals returns the result of comparing
' the Enable items.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CHeaderFooterDistributionNumber
    Private myEnable As New CDefineItem


    Public Property Enable() As CDefineItem
        Get
            Return (myEnable)
        End Get
        Set(ByVal value As CDefineItem)
            myEnable = value
        End Set
    End Property


    ''' <summary>
    ''' The new instance gets this object's Enable item by assignment, and CFooter.Copy, which calls
    ''' this method, passes the item along the same way.
    ''' </summary>
    Public Function Copy() As CHeaderFooterDistributionNumber
        Dim objInfo As New CHeaderFooterDistributionNumber
        objInfo.Enable = Me.Enable
        Return (objInfo)
    End Function

    ''' <summary>
    ''' With one member, this method reduces to Enable.Equals. A Nothing argument throws
    ''' NullReferenceException when objInfo.Enable is read.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CHeaderFooterDistributionNumber) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Enable.Equals(objInfo.Enable) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class

''' <summary>
''' Identical in structure to CHeaderFooterDistributionNumber, but as a separate type, so CFooter's
''' DateTime member can only take this class.
''' </summary>
Public Class CHeaderFooterDateTime
    Private myEnable As New CDefineItem


    Public Property Enable() As CDefineItem
        Get
            Return (myEnable)
        End Get
        Set(ByVal value As CDefineItem)
            myEnable = value
        End Set
    End Property


    Public Function Copy() As CHeaderFooterDateTime
        Dim objInfo As New CHeaderFooterDateTime
        objInfo.Enable = Me.Enable
        Return (objInfo)
    End Function

    Public Overloads Function Equals(ByVal objInfo As CHeaderFooterDateTime) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Enable.Equals(objInfo.Enable) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class

''' <summary>
''' Same single-Enable pattern; CFooter's SerialNumber member holds an instance of it.
''' </summary>
Public Class CHeaderFooterSerialNumber
    Private myEnable As New CDefineItem


    Public Property Enable() As CDefineItem
        Get
            Return (myEnable)
        End Get
        Set(ByVal value As CDefineItem)
            myEnable = value
        End Set
    End Property


    Public Function Copy() As CHeaderFooterSerialNumber
        Dim objInfo As New CHeaderFooterSerialNumber
        objInfo.Enable = Me.Enable
        Return (objInfo)
    End Function

    Public Overloads Function Equals(ByVal objInfo As CHeaderFooterSerialNumber) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Enable.Equals(objInfo.Enable) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class

''' <summary>
''' The last of the four single-Enable classes, held by CFooter's JobNumber member.
''' </summary>
Public Class CHeaderFooterJobNumber
    Private myEnable As New CDefineItem


    Public Property Enable() As CDefineItem
        Get
            Return (myEnable)
        End Get
        Set(ByVal value As CDefineItem)
            myEnable = value
        End Set
    End Property


    Public Function Copy() As CHeaderFooterJobNumber
        Dim objInfo As New CHeaderFooterJobNumber
        objInfo.Enable = Me.Enable
        Return (objInfo)
    End Function

    ''' <summary>
    ''' As in the other three classes, True means only that the Enable items compared equal.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CHeaderFooterJobNumber) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.Enable.Equals(objInfo.Enable) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class
End Namespace
