' Holds a group of fax-send settings as eight CDefineItem members plus one CTimer. Each member is
' created by its field initializer, so a new instance can be copied or compared without setting
' anything first. Copy hands the CDefineItem members to the new object as they are and sends only
' the CTimer through its own Copy. Equals walks the same nine members in declaration order and
' stops at the first one that differs.
Option Strict On
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey
Public Class CFaxSendMode
    Private myQuickSend As New CDefineItem
    Private myPasswordSend As New CDefineItem
    Private myPollingSend As New CDefineItem
    Private myFCode As New CDefineItem
    Private myIdSend As New CDefineItem
    ''' <summary>
    ''' This is the only member that Copy duplicates through a Copy call of its own; the other eight
    ''' are assigned as they are.
    ''' </summary>
    Private myTimer As New CTimer
    Private myTxSUB As New CDefineItem
    Private myTxPWD As New CDefineItem
    Private myTxSEP As New CDefineItem


    Public Property QuickSend() As CDefineItem
        Get
            Return (myQuickSend)
        End Get
        Set(ByVal value As CDefineItem)
            myQuickSend = value
        End Set
    End Property

    Public Property PasswordSend() As CDefineItem
        Get
            Return (myPasswordSend)
        End Get
        Set(ByVal value As CDefineItem)
            myPasswordSend = value
        End Set
    End Property

    Public Property PollingSend() As CDefineItem
        Get
            Return (myPollingSend)
        End Get
        Set(ByVal value As CDefineItem)
            myPollingSend = value
        End Set
    End Property

    Public Property FCode() As CDefineItem
        Get
            Return (myFCode)
        End Get
        Set(ByVal value As CDefineItem)
            myFCode = value
        End Set
    End Property

    Public Property IdSend() As CDefineItem
        Get
            Return (myIdSend)
        End Get
        Set(ByVal value As CDefineItem)
            myIdSend = value
        End Set
    End Property

    Public Property Timer() As CTimer
        Get
            Return (myTimer)
        End Get
        Set(ByVal value As CTimer)
            myTimer = value
        End Set
    End Property

    Public Property TxSUB() As CDefineItem
        Get
            Return (myTxSUB)
        End Get
        Set(ByVal value As CDefineItem)
            myTxSUB = value
        End Set
    End Property

    Public Property TxPWD() As CDefineItem
        Get
            Return (myTxPWD)
        End Get
        Set(ByVal value As CDefineItem)
            myTxPWD = value
        End Set
    End Property

    Public Property TxSEP() As CDefineItem
        Get
            Return (myTxSEP)
        End Get
        Set(ByVal value As CDefineItem)
            myTxSEP = value
        End Set
    End Property


    ''' <summary>
    ''' The New below gives objInfo throwaway members that the assignments then replace. If
    ''' CDefineItem is a reference type, the copy and this object share all eight items, and a
    ''' change made through one shows in the other. Timer is whatever CTimer.Copy returns.
    ''' </summary>
    Public Function Copy() As CFaxSendMode
        Dim objInfo As New CFaxSendMode
        objInfo.QuickSend = Me.QuickSend
        objInfo.PasswordSend = Me.PasswordSend
        objInfo.PollingSend = Me.PollingSend
        objInfo.FCode = Me.FCode
        objInfo.IdSend = Me.IdSend
        objInfo.Timer = Me.Timer.Copy
        objInfo.TxSUB = Me.TxSUB
        objInfo.TxPWD = Me.TxPWD
        objInfo.TxSEP = Me.TxSEP
        Return (objInfo)
    End Function

    ''' <summary>
    ''' Returns True only when all nine comparisons succeed, and a Nothing argument throws
    ''' NullReferenceException at the QuickSend check. Because it is an Overloads with a typed
    ''' parameter, it is chosen only when the argument is statically a CFaxSendMode; calls made
    ''' through Object still use the inherited Object.Equals.
    ''' </summary>
    Public Overloads Function Equals(ByVal objInfo As CFaxSendMode) As Boolean
        '全てのプロパティーが同じか比較する

        If (Me.QuickSend.Equals(objInfo.QuickSend) = False) Then
            Return (False)

        End If

        If (Me.PasswordSend.Equals(objInfo.PasswordSend) = False) Then
            Return (False)

        End If

        If (Me.PollingSend.Equals(objInfo.PollingSend) = False) Then
            Return (False)

        End If

        If (Me.FCode.Equals(objInfo.FCode) = False) Then
            Return (False)

        End If

        If (Me.IdSend.Equals(objInfo.IdSend) = False) Then
            Return (False)

        End If

        If (Me.Timer.Equals(objInfo.Timer) = False) Then
            Return (False)

        End If

        If (Me.TxSUB.Equals(objInfo.TxSUB) = False) Then
            Return (False)

        End If

        If (Me.TxPWD.Equals(objInfo.TxPWD) = False) Then
            Return (False)

        End If

        If (Me.TxSEP.Equals(objInfo.TxSEP) = False) Then
            Return (False)

        End If

        Return (True)
    End Function

End Class
End Namespace
